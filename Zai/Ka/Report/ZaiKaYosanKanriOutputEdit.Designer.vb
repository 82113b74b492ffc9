'''<summary>ZaiKaYosanKanriOutputEdit のレイアウト</summary>
Partial Public Class ZaiKaYosanKanriOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKara As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KessanDateGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KessanDateYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KessanDateMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKessanDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTanni As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblEigyoNinzu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TogetsuEigyoNinzu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private RuikeiEigyoNinzu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblSeizoNinzu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TogetsuSeizoNinzu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private RuikeiSeizoNinzu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblZengetsuRuikei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ZengetsuRuikei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTogetsuHassei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TogetsuHassei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTogetsuRuikei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TogetsuRuikei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblUriageWariai As GrapeCity.ActiveReports.SectionReportModel.Label
    Private UriageWariai As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblHeikinHasseiGaku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private HeikinHasseiGaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblHitoriHeikinTogetsu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private HitoriHeikinTogetsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblHitoriHeikinRuikei As GrapeCity.ActiveReports.SectionReportModel.Label
    Private HitoriHeikinRuikei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTogetsuYosan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TogetsuYosan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTogetsuShokaritsu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TogetsuShokaritsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblRuikeiYosan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private RuikeiYosan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblRuikeiShokaritsu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private RuikeiShokaritsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNenkanYosan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private NenkanYosan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblNenkanShokaritsu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private NenkanShokaritsu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    #Region " Windows フォーム デザイナの生成したコード "
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKara = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KessanDateGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KessanDateYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KessanDateMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKessanDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTanni = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblEigyoNinzu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TogetsuEigyoNinzu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RuikeiEigyoNinzu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSeizoNinzu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TogetsuSeizoNinzu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RuikeiSeizoNinzu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZengetsuRuikei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ZengetsuRuikei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTogetsuHassei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TogetsuHassei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTogetsuRuikei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TogetsuRuikei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblUriageWariai = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.UriageWariai = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHeikinHasseiGaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HeikinHasseiGaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHitoriHeikinTogetsu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HitoriHeikinTogetsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHitoriHeikinRuikei = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HitoriHeikinRuikei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTogetsuYosan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TogetsuYosan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTogetsuShokaritsu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TogetsuShokaritsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRuikeiYosan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RuikeiYosan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRuikeiShokaritsu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RuikeiShokaritsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNenkanYosan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NenkanYosan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNenkanShokaritsu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NenkanShokaritsu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title, Me.KomonsakiID, Me.KomonsakiName, Me.FromJigyoNendoGGG, Me.FromJigyoNendoYY, Me.FromJigyoNendoMM, Me.FromJigyoNendoDD, Me.lblKara, Me.ToJigyoNendoGGG, Me.ToJigyoNendoYY, Me.ToJigyoNendoMM, Me.ToJigyoNendoDD, Me.KessanDateGGG, Me.KessanDateYY, Me.KessanDateMM, Me.lblKessanDate, Me.lblTanni, Me.Tanni, Me.Page, Me.lblPage, Me.lblEigyoNinzu, Me.TogetsuEigyoNinzu, Me.RuikeiEigyoNinzu, Me.lblSeizoNinzu, Me.TogetsuSeizoNinzu, Me.RuikeiSeizoNinzu, Me.lblKamoku, Me.lblZengetsuRuikei, Me.lblTogetsuHassei, Me.lblTogetsuRuikei, Me.lblUriageWariai, Me.lblHeikinHasseiGaku, Me.lblHitoriHeikinTogetsu, Me.lblHitoriHeikinRuikei, Me.lblTogetsuYosan, Me.lblTogetsuShokaritsu, Me.lblRuikeiYosan, Me.lblRuikeiShokaritsu, Me.lblNenkanYosan, Me.lblNenkanShokaritsu})
        Me.PageHeader.Height = 1.35!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ZengetsuRuikei, Me.TogetsuHassei, Me.TogetsuRuikei, Me.UriageWariai, Me.HeikinHasseiGaku, Me.HitoriHeikinTogetsu, Me.HitoriHeikinRuikei, Me.TogetsuYosan, Me.TogetsuShokaritsu, Me.RuikeiYosan, Me.RuikeiShokaritsu, Me.NenkanYosan, Me.NenkanShokaritsu, Me.KamokuName, Me.Line1})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        Me.Detail.CanGrow = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'Title
        '
        Me.Title.Height = 0.2!
        Me.Title.Left = 3.5!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; text-align: center"
        Me.Title.Text = ""
        Me.Title.Top = 0.1!
        Me.Title.Width = 4.0!
        Me.Title.CanGrow = False
        '
        'KomonsakiID
        '
        Me.KomonsakiID.Height = 0.2!
        Me.KomonsakiID.Left = 0!
        Me.KomonsakiID.Name = "KomonsakiID"
        Me.KomonsakiID.Style = "font-size: 9pt"
        Me.KomonsakiID.Text = ""
        Me.KomonsakiID.Top = 0.55!
        Me.KomonsakiID.Width = 0.7!
        Me.KomonsakiID.CanGrow = False
        '
        'KomonsakiName
        '
        Me.KomonsakiName.Height = 0.2!
        Me.KomonsakiName.Left = 0.75!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 9pt"
        Me.KomonsakiName.Text = ""
        Me.KomonsakiName.Top = 0.55!
        Me.KomonsakiName.Width = 2.6!
        Me.KomonsakiName.CanGrow = False
        '
        'FromJigyoNendoGGG
        '
        Me.FromJigyoNendoGGG.Height = 0.2!
        Me.FromJigyoNendoGGG.Left = 3.8!
        Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
        Me.FromJigyoNendoGGG.Style = "font-size: 9pt"
        Me.FromJigyoNendoGGG.Text = ""
        Me.FromJigyoNendoGGG.Top = 0.55!
        Me.FromJigyoNendoGGG.Width = 0.35!
        Me.FromJigyoNendoGGG.CanGrow = False
        '
        'FromJigyoNendoYY
        '
        Me.FromJigyoNendoYY.Height = 0.2!
        Me.FromJigyoNendoYY.Left = 4.1499999999999995!
        Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
        Me.FromJigyoNendoYY.Style = "font-size: 9pt"
        Me.FromJigyoNendoYY.Text = ""
        Me.FromJigyoNendoYY.Top = 0.55!
        Me.FromJigyoNendoYY.Width = 0.25!
        Me.FromJigyoNendoYY.CanGrow = False
        '
        'FromJigyoNendoMM
        '
        Me.FromJigyoNendoMM.Height = 0.2!
        Me.FromJigyoNendoMM.Left = 4.3999999999999995!
        Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
        Me.FromJigyoNendoMM.Style = "font-size: 9pt"
        Me.FromJigyoNendoMM.Text = ""
        Me.FromJigyoNendoMM.Top = 0.55!
        Me.FromJigyoNendoMM.Width = 0.25!
        Me.FromJigyoNendoMM.CanGrow = False
        '
        'FromJigyoNendoDD
        '
        Me.FromJigyoNendoDD.Height = 0.2!
        Me.FromJigyoNendoDD.Left = 4.6499999999999995!
        Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
        Me.FromJigyoNendoDD.Style = "font-size: 9pt"
        Me.FromJigyoNendoDD.Text = ""
        Me.FromJigyoNendoDD.Top = 0.55!
        Me.FromJigyoNendoDD.Width = 0.25!
        Me.FromJigyoNendoDD.CanGrow = False
        '
        'lblKara
        '
        Me.lblKara.Height = 0.2!
        Me.lblKara.Left = 4.8999999999999995!
        Me.lblKara.Name = "lblKara"
        Me.lblKara.Style = "font-size: 9pt"
        Me.lblKara.Text = "～"
        Me.lblKara.Top = 0.55!
        Me.lblKara.Width = 0.25!
        '
        'ToJigyoNendoGGG
        '
        Me.ToJigyoNendoGGG.Height = 0.2!
        Me.ToJigyoNendoGGG.Left = 5.1499999999999995!
        Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
        Me.ToJigyoNendoGGG.Style = "font-size: 9pt"
        Me.ToJigyoNendoGGG.Text = ""
        Me.ToJigyoNendoGGG.Top = 0.55!
        Me.ToJigyoNendoGGG.Width = 0.35!
        Me.ToJigyoNendoGGG.CanGrow = False
        '
        'ToJigyoNendoYY
        '
        Me.ToJigyoNendoYY.Height = 0.2!
        Me.ToJigyoNendoYY.Left = 5.499999999999999!
        Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
        Me.ToJigyoNendoYY.Style = "font-size: 9pt"
        Me.ToJigyoNendoYY.Text = ""
        Me.ToJigyoNendoYY.Top = 0.55!
        Me.ToJigyoNendoYY.Width = 0.25!
        Me.ToJigyoNendoYY.CanGrow = False
        '
        'ToJigyoNendoMM
        '
        Me.ToJigyoNendoMM.Height = 0.2!
        Me.ToJigyoNendoMM.Left = 5.749999999999999!
        Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
        Me.ToJigyoNendoMM.Style = "font-size: 9pt"
        Me.ToJigyoNendoMM.Text = ""
        Me.ToJigyoNendoMM.Top = 0.55!
        Me.ToJigyoNendoMM.Width = 0.25!
        Me.ToJigyoNendoMM.CanGrow = False
        '
        'ToJigyoNendoDD
        '
        Me.ToJigyoNendoDD.Height = 0.2!
        Me.ToJigyoNendoDD.Left = 5.999999999999999!
        Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
        Me.ToJigyoNendoDD.Style = "font-size: 9pt"
        Me.ToJigyoNendoDD.Text = ""
        Me.ToJigyoNendoDD.Top = 0.55!
        Me.ToJigyoNendoDD.Width = 0.25!
        Me.ToJigyoNendoDD.CanGrow = False
        '
        'KessanDateGGG
        '
        Me.KessanDateGGG.Height = 0.2!
        Me.KessanDateGGG.Left = 4.6!
        Me.KessanDateGGG.Name = "KessanDateGGG"
        Me.KessanDateGGG.Style = "font-size: 9pt"
        Me.KessanDateGGG.Text = ""
        Me.KessanDateGGG.Top = 0.8!
        Me.KessanDateGGG.Width = 0.35!
        Me.KessanDateGGG.CanGrow = False
        '
        'KessanDateYY
        '
        Me.KessanDateYY.Height = 0.2!
        Me.KessanDateYY.Left = 4.95!
        Me.KessanDateYY.Name = "KessanDateYY"
        Me.KessanDateYY.Style = "font-size: 9pt"
        Me.KessanDateYY.Text = ""
        Me.KessanDateYY.Top = 0.8!
        Me.KessanDateYY.Width = 0.25!
        Me.KessanDateYY.CanGrow = False
        '
        'KessanDateMM
        '
        Me.KessanDateMM.Height = 0.2!
        Me.KessanDateMM.Left = 5.2!
        Me.KessanDateMM.Name = "KessanDateMM"
        Me.KessanDateMM.Style = "font-size: 9pt"
        Me.KessanDateMM.Text = ""
        Me.KessanDateMM.Top = 0.8!
        Me.KessanDateMM.Width = 0.25!
        Me.KessanDateMM.CanGrow = False
        '
        'lblKessanDate
        '
        Me.lblKessanDate.Height = 0.2!
        Me.lblKessanDate.Left = 5.45!
        Me.lblKessanDate.Name = "lblKessanDate"
        Me.lblKessanDate.Style = "font-size: 9pt"
        Me.lblKessanDate.Text = "月度"
        Me.lblKessanDate.Top = 0.8!
        Me.lblKessanDate.Width = 0.5!
        '
        'lblTanni
        '
        Me.lblTanni.Height = 0.2!
        Me.lblTanni.Left = 9.5!
        Me.lblTanni.Name = "lblTanni"
        Me.lblTanni.Style = "font-size: 9pt"
        Me.lblTanni.Text = "単位："
        Me.lblTanni.Top = 0.8!
        Me.lblTanni.Width = 0.5!
        '
        'Tanni
        '
        Me.Tanni.Height = 0.2!
        Me.Tanni.Left = 10.0!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 9pt"
        Me.Tanni.Text = ""
        Me.Tanni.Top = 0.8!
        Me.Tanni.Width = 0.5!
        Me.Tanni.CanGrow = False
        '
        'Page
        '
        Me.Page.Height = 0.2!
        Me.Page.Left = 10.0!
        Me.Page.Name = "Page"
        Me.Page.Style = "font-size: 9pt; text-align: right"
        Me.Page.Text = ""
        Me.Page.Top = 0.1!
        Me.Page.Width = 0.4!
        Me.Page.CanGrow = False
        '
        'lblPage
        '
        Me.lblPage.Height = 0.2!
        Me.lblPage.Left = 10.4!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-size: 9pt"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.1!
        Me.lblPage.Width = 0.3!
        '
        'lblEigyoNinzu
        '
        Me.lblEigyoNinzu.Height = 0.2!
        Me.lblEigyoNinzu.Left = 0!
        Me.lblEigyoNinzu.Name = "lblEigyoNinzu"
        Me.lblEigyoNinzu.Style = "font-size: 9pt"
        Me.lblEigyoNinzu.Text = "営業人数"
        Me.lblEigyoNinzu.Top = 0.8!
        Me.lblEigyoNinzu.Width = 0.9!
        '
        'TogetsuEigyoNinzu
        '
        Me.TogetsuEigyoNinzu.Height = 0.2!
        Me.TogetsuEigyoNinzu.Left = 0.9!
        Me.TogetsuEigyoNinzu.Name = "TogetsuEigyoNinzu"
        Me.TogetsuEigyoNinzu.Style = "font-size: 9pt; text-align: right"
        Me.TogetsuEigyoNinzu.Text = ""
        Me.TogetsuEigyoNinzu.Top = 0.8!
        Me.TogetsuEigyoNinzu.Width = 0.5!
        Me.TogetsuEigyoNinzu.CanGrow = False
        '
        'RuikeiEigyoNinzu
        '
        Me.RuikeiEigyoNinzu.Height = 0.2!
        Me.RuikeiEigyoNinzu.Left = 1.4!
        Me.RuikeiEigyoNinzu.Name = "RuikeiEigyoNinzu"
        Me.RuikeiEigyoNinzu.Style = "font-size: 9pt; text-align: right"
        Me.RuikeiEigyoNinzu.Text = ""
        Me.RuikeiEigyoNinzu.Top = 0.8!
        Me.RuikeiEigyoNinzu.Width = 0.5!
        Me.RuikeiEigyoNinzu.CanGrow = False
        '
        'lblSeizoNinzu
        '
        Me.lblSeizoNinzu.Height = 0.2!
        Me.lblSeizoNinzu.Left = 2.0!
        Me.lblSeizoNinzu.Name = "lblSeizoNinzu"
        Me.lblSeizoNinzu.Style = "font-size: 9pt"
        Me.lblSeizoNinzu.Text = "製造人数"
        Me.lblSeizoNinzu.Top = 0.8!
        Me.lblSeizoNinzu.Width = 0.9!
        '
        'TogetsuSeizoNinzu
        '
        Me.TogetsuSeizoNinzu.Height = 0.2!
        Me.TogetsuSeizoNinzu.Left = 2.9!
        Me.TogetsuSeizoNinzu.Name = "TogetsuSeizoNinzu"
        Me.TogetsuSeizoNinzu.Style = "font-size: 9pt; text-align: right"
        Me.TogetsuSeizoNinzu.Text = ""
        Me.TogetsuSeizoNinzu.Top = 0.8!
        Me.TogetsuSeizoNinzu.Width = 0.5!
        Me.TogetsuSeizoNinzu.CanGrow = False
        '
        'RuikeiSeizoNinzu
        '
        Me.RuikeiSeizoNinzu.Height = 0.2!
        Me.RuikeiSeizoNinzu.Left = 3.4!
        Me.RuikeiSeizoNinzu.Name = "RuikeiSeizoNinzu"
        Me.RuikeiSeizoNinzu.Style = "font-size: 9pt; text-align: right"
        Me.RuikeiSeizoNinzu.Text = ""
        Me.RuikeiSeizoNinzu.Top = 0.8!
        Me.RuikeiSeizoNinzu.Width = 0.5!
        Me.RuikeiSeizoNinzu.CanGrow = False
        '
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.2!
        Me.lblKamoku.Left = 0!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-size: 9pt"
        Me.lblKamoku.Text = "科　目"
        Me.lblKamoku.Top = 1.1!
        Me.lblKamoku.Width = 1.6!
        '
        'lblZengetsuRuikei
        '
        Me.lblZengetsuRuikei.Height = 0.2!
        Me.lblZengetsuRuikei.Left = 1.6!
        Me.lblZengetsuRuikei.Name = "lblZengetsuRuikei"
        Me.lblZengetsuRuikei.Style = "font-size: 8pt; text-align: center"
        Me.lblZengetsuRuikei.Text = "前月累計"
        Me.lblZengetsuRuikei.Top = 1.1!
        Me.lblZengetsuRuikei.Width = 0.75!
        '
        'ZengetsuRuikei
        '
        Me.ZengetsuRuikei.Height = 0.2!
        Me.ZengetsuRuikei.Left = 1.6!
        Me.ZengetsuRuikei.Name = "ZengetsuRuikei"
        Me.ZengetsuRuikei.Style = "font-size: 9pt; text-align: right"
        Me.ZengetsuRuikei.Text = ""
        Me.ZengetsuRuikei.Top = 0!
        Me.ZengetsuRuikei.Width = 0.75!
        Me.ZengetsuRuikei.CanGrow = False
        '
        'lblTogetsuHassei
        '
        Me.lblTogetsuHassei.Height = 0.2!
        Me.lblTogetsuHassei.Left = 2.35!
        Me.lblTogetsuHassei.Name = "lblTogetsuHassei"
        Me.lblTogetsuHassei.Style = "font-size: 8pt; text-align: center"
        Me.lblTogetsuHassei.Text = "当月発生"
        Me.lblTogetsuHassei.Top = 1.1!
        Me.lblTogetsuHassei.Width = 0.75!
        '
        'TogetsuHassei
        '
        Me.TogetsuHassei.Height = 0.2!
        Me.TogetsuHassei.Left = 2.35!
        Me.TogetsuHassei.Name = "TogetsuHassei"
        Me.TogetsuHassei.Style = "font-size: 9pt; text-align: right"
        Me.TogetsuHassei.Text = ""
        Me.TogetsuHassei.Top = 0!
        Me.TogetsuHassei.Width = 0.75!
        Me.TogetsuHassei.CanGrow = False
        '
        'lblTogetsuRuikei
        '
        Me.lblTogetsuRuikei.Height = 0.2!
        Me.lblTogetsuRuikei.Left = 3.1!
        Me.lblTogetsuRuikei.Name = "lblTogetsuRuikei"
        Me.lblTogetsuRuikei.Style = "font-size: 8pt; text-align: center"
        Me.lblTogetsuRuikei.Text = "当月累計"
        Me.lblTogetsuRuikei.Top = 1.1!
        Me.lblTogetsuRuikei.Width = 0.75!
        '
        'TogetsuRuikei
        '
        Me.TogetsuRuikei.Height = 0.2!
        Me.TogetsuRuikei.Left = 3.1!
        Me.TogetsuRuikei.Name = "TogetsuRuikei"
        Me.TogetsuRuikei.Style = "font-size: 9pt; text-align: right"
        Me.TogetsuRuikei.Text = ""
        Me.TogetsuRuikei.Top = 0!
        Me.TogetsuRuikei.Width = 0.75!
        Me.TogetsuRuikei.CanGrow = False
        '
        'lblUriageWariai
        '
        Me.lblUriageWariai.Height = 0.2!
        Me.lblUriageWariai.Left = 3.85!
        Me.lblUriageWariai.Name = "lblUriageWariai"
        Me.lblUriageWariai.Style = "font-size: 8pt; text-align: center"
        Me.lblUriageWariai.Text = "売上割合"
        Me.lblUriageWariai.Top = 1.1!
        Me.lblUriageWariai.Width = 0.75!
        '
        'UriageWariai
        '
        Me.UriageWariai.Height = 0.2!
        Me.UriageWariai.Left = 3.85!
        Me.UriageWariai.Name = "UriageWariai"
        Me.UriageWariai.Style = "font-size: 9pt; text-align: right"
        Me.UriageWariai.Text = ""
        Me.UriageWariai.Top = 0!
        Me.UriageWariai.Width = 0.75!
        Me.UriageWariai.CanGrow = False
        '
        'lblHeikinHasseiGaku
        '
        Me.lblHeikinHasseiGaku.Height = 0.2!
        Me.lblHeikinHasseiGaku.Left = 4.6!
        Me.lblHeikinHasseiGaku.Name = "lblHeikinHasseiGaku"
        Me.lblHeikinHasseiGaku.Style = "font-size: 8pt; text-align: center"
        Me.lblHeikinHasseiGaku.Text = "平均発生額"
        Me.lblHeikinHasseiGaku.Top = 1.1!
        Me.lblHeikinHasseiGaku.Width = 0.75!
        '
        'HeikinHasseiGaku
        '
        Me.HeikinHasseiGaku.Height = 0.2!
        Me.HeikinHasseiGaku.Left = 4.6!
        Me.HeikinHasseiGaku.Name = "HeikinHasseiGaku"
        Me.HeikinHasseiGaku.Style = "font-size: 9pt; text-align: right"
        Me.HeikinHasseiGaku.Text = ""
        Me.HeikinHasseiGaku.Top = 0!
        Me.HeikinHasseiGaku.Width = 0.75!
        Me.HeikinHasseiGaku.CanGrow = False
        '
        'lblHitoriHeikinTogetsu
        '
        Me.lblHitoriHeikinTogetsu.Height = 0.2!
        Me.lblHitoriHeikinTogetsu.Left = 5.35!
        Me.lblHitoriHeikinTogetsu.Name = "lblHitoriHeikinTogetsu"
        Me.lblHitoriHeikinTogetsu.Style = "font-size: 8pt; text-align: center"
        Me.lblHitoriHeikinTogetsu.Text = "一人当月"
        Me.lblHitoriHeikinTogetsu.Top = 1.1!
        Me.lblHitoriHeikinTogetsu.Width = 0.75!
        '
        'HitoriHeikinTogetsu
        '
        Me.HitoriHeikinTogetsu.Height = 0.2!
        Me.HitoriHeikinTogetsu.Left = 5.35!
        Me.HitoriHeikinTogetsu.Name = "HitoriHeikinTogetsu"
        Me.HitoriHeikinTogetsu.Style = "font-size: 9pt; text-align: right"
        Me.HitoriHeikinTogetsu.Text = ""
        Me.HitoriHeikinTogetsu.Top = 0!
        Me.HitoriHeikinTogetsu.Width = 0.75!
        Me.HitoriHeikinTogetsu.CanGrow = False
        '
        'lblHitoriHeikinRuikei
        '
        Me.lblHitoriHeikinRuikei.Height = 0.2!
        Me.lblHitoriHeikinRuikei.Left = 6.1!
        Me.lblHitoriHeikinRuikei.Name = "lblHitoriHeikinRuikei"
        Me.lblHitoriHeikinRuikei.Style = "font-size: 8pt; text-align: center"
        Me.lblHitoriHeikinRuikei.Text = "一人累計"
        Me.lblHitoriHeikinRuikei.Top = 1.1!
        Me.lblHitoriHeikinRuikei.Width = 0.75!
        '
        'HitoriHeikinRuikei
        '
        Me.HitoriHeikinRuikei.Height = 0.2!
        Me.HitoriHeikinRuikei.Left = 6.1!
        Me.HitoriHeikinRuikei.Name = "HitoriHeikinRuikei"
        Me.HitoriHeikinRuikei.Style = "font-size: 9pt; text-align: right"
        Me.HitoriHeikinRuikei.Text = ""
        Me.HitoriHeikinRuikei.Top = 0!
        Me.HitoriHeikinRuikei.Width = 0.75!
        Me.HitoriHeikinRuikei.CanGrow = False
        '
        'lblTogetsuYosan
        '
        Me.lblTogetsuYosan.Height = 0.2!
        Me.lblTogetsuYosan.Left = 6.85!
        Me.lblTogetsuYosan.Name = "lblTogetsuYosan"
        Me.lblTogetsuYosan.Style = "font-size: 8pt; text-align: center"
        Me.lblTogetsuYosan.Text = "当月予算"
        Me.lblTogetsuYosan.Top = 1.1!
        Me.lblTogetsuYosan.Width = 0.75!
        '
        'TogetsuYosan
        '
        Me.TogetsuYosan.Height = 0.2!
        Me.TogetsuYosan.Left = 6.85!
        Me.TogetsuYosan.Name = "TogetsuYosan"
        Me.TogetsuYosan.Style = "font-size: 9pt; text-align: right"
        Me.TogetsuYosan.Text = ""
        Me.TogetsuYosan.Top = 0!
        Me.TogetsuYosan.Width = 0.75!
        Me.TogetsuYosan.CanGrow = False
        '
        'lblTogetsuShokaritsu
        '
        Me.lblTogetsuShokaritsu.Height = 0.2!
        Me.lblTogetsuShokaritsu.Left = 7.6!
        Me.lblTogetsuShokaritsu.Name = "lblTogetsuShokaritsu"
        Me.lblTogetsuShokaritsu.Style = "font-size: 8pt; text-align: center"
        Me.lblTogetsuShokaritsu.Text = "当月消化率"
        Me.lblTogetsuShokaritsu.Top = 1.1!
        Me.lblTogetsuShokaritsu.Width = 0.75!
        '
        'TogetsuShokaritsu
        '
        Me.TogetsuShokaritsu.Height = 0.2!
        Me.TogetsuShokaritsu.Left = 7.6!
        Me.TogetsuShokaritsu.Name = "TogetsuShokaritsu"
        Me.TogetsuShokaritsu.Style = "font-size: 9pt; text-align: right"
        Me.TogetsuShokaritsu.Text = ""
        Me.TogetsuShokaritsu.Top = 0!
        Me.TogetsuShokaritsu.Width = 0.75!
        Me.TogetsuShokaritsu.CanGrow = False
        '
        'lblRuikeiYosan
        '
        Me.lblRuikeiYosan.Height = 0.2!
        Me.lblRuikeiYosan.Left = 8.35!
        Me.lblRuikeiYosan.Name = "lblRuikeiYosan"
        Me.lblRuikeiYosan.Style = "font-size: 8pt; text-align: center"
        Me.lblRuikeiYosan.Text = "累計予算"
        Me.lblRuikeiYosan.Top = 1.1!
        Me.lblRuikeiYosan.Width = 0.75!
        '
        'RuikeiYosan
        '
        Me.RuikeiYosan.Height = 0.2!
        Me.RuikeiYosan.Left = 8.35!
        Me.RuikeiYosan.Name = "RuikeiYosan"
        Me.RuikeiYosan.Style = "font-size: 9pt; text-align: right"
        Me.RuikeiYosan.Text = ""
        Me.RuikeiYosan.Top = 0!
        Me.RuikeiYosan.Width = 0.75!
        Me.RuikeiYosan.CanGrow = False
        '
        'lblRuikeiShokaritsu
        '
        Me.lblRuikeiShokaritsu.Height = 0.2!
        Me.lblRuikeiShokaritsu.Left = 9.1!
        Me.lblRuikeiShokaritsu.Name = "lblRuikeiShokaritsu"
        Me.lblRuikeiShokaritsu.Style = "font-size: 8pt; text-align: center"
        Me.lblRuikeiShokaritsu.Text = "累計消化率"
        Me.lblRuikeiShokaritsu.Top = 1.1!
        Me.lblRuikeiShokaritsu.Width = 0.75!
        '
        'RuikeiShokaritsu
        '
        Me.RuikeiShokaritsu.Height = 0.2!
        Me.RuikeiShokaritsu.Left = 9.1!
        Me.RuikeiShokaritsu.Name = "RuikeiShokaritsu"
        Me.RuikeiShokaritsu.Style = "font-size: 9pt; text-align: right"
        Me.RuikeiShokaritsu.Text = ""
        Me.RuikeiShokaritsu.Top = 0!
        Me.RuikeiShokaritsu.Width = 0.75!
        Me.RuikeiShokaritsu.CanGrow = False
        '
        'lblNenkanYosan
        '
        Me.lblNenkanYosan.Height = 0.2!
        Me.lblNenkanYosan.Left = 9.85!
        Me.lblNenkanYosan.Name = "lblNenkanYosan"
        Me.lblNenkanYosan.Style = "font-size: 8pt; text-align: center"
        Me.lblNenkanYosan.Text = "年間予算"
        Me.lblNenkanYosan.Top = 1.1!
        Me.lblNenkanYosan.Width = 0.75!
        '
        'NenkanYosan
        '
        Me.NenkanYosan.Height = 0.2!
        Me.NenkanYosan.Left = 9.85!
        Me.NenkanYosan.Name = "NenkanYosan"
        Me.NenkanYosan.Style = "font-size: 9pt; text-align: right"
        Me.NenkanYosan.Text = ""
        Me.NenkanYosan.Top = 0!
        Me.NenkanYosan.Width = 0.75!
        Me.NenkanYosan.CanGrow = False
        '
        'lblNenkanShokaritsu
        '
        Me.lblNenkanShokaritsu.Height = 0.2!
        Me.lblNenkanShokaritsu.Left = 10.6!
        Me.lblNenkanShokaritsu.Name = "lblNenkanShokaritsu"
        Me.lblNenkanShokaritsu.Style = "font-size: 8pt; text-align: center"
        Me.lblNenkanShokaritsu.Text = "年間消化率"
        Me.lblNenkanShokaritsu.Top = 1.1!
        Me.lblNenkanShokaritsu.Width = 0.75!
        '
        'NenkanShokaritsu
        '
        Me.NenkanShokaritsu.Height = 0.2!
        Me.NenkanShokaritsu.Left = 10.6!
        Me.NenkanShokaritsu.Name = "NenkanShokaritsu"
        Me.NenkanShokaritsu.Style = "font-size: 9pt; text-align: right"
        Me.NenkanShokaritsu.Text = ""
        Me.NenkanShokaritsu.Top = 0!
        Me.NenkanShokaritsu.Width = 0.75!
        Me.NenkanShokaritsu.CanGrow = False
        '
        'KamokuName
        '
        Me.KamokuName.Height = 0.2!
        Me.KamokuName.Left = 0!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-size: 9pt"
        Me.KamokuName.Text = ""
        Me.KamokuName.Top = 0!
        Me.KamokuName.Width = 1.6!
        Me.KamokuName.CanGrow = False
        '
        'Line1
        '
        Me.Line1.Name = "Line1"
        Me.Line1.LineWeight = 1!
        Me.Line1.Visible = False
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 11.35!
        Me.Line1.Y1 = 0.19!
        Me.Line1.Y2 = 0.19!
        '
        'ZaiKaYosanKanriOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 8.268056!
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 11.35!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
    End Sub
    #End Region

End Class
