'''<summary>ZaiPjSonnekiOutputEdit のレイアウト</summary>
Partial Public Class ZaiPjSonnekiOutputEdit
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
    Private TeishutsuGengo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TeishutsuNen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TeishutsuTsuki As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTeishutsu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTanni As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKamoku As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>PjCode(1)～(5)：列ごとの項目（0 は使わない）</summary>
    Private PjCode(5) As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>PjName(1)～(5)：列ごとの項目（0 は使わない）</summary>
    Private PjName(5) As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>HasseiKin(1)～(5)：列ごとの項目（0 は使わない）</summary>
    Private HasseiKin(5) As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>RuikeiKin(1)～(5)：列ごとの項目（0 は使わない）</summary>
    Private RuikeiKin(5) As GrapeCity.ActiveReports.SectionReportModel.TextBox

    #Region " Windows フォーム デザイナの生成したコード "
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.TeishutsuGengo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TeishutsuNen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TeishutsuTsuki = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTeishutsu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTanni = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKamoku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PjCode(1) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjName(1) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjCode(2) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjName(2) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjCode(3) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjName(3) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjCode(4) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjName(4) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjCode(5) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PjName(5) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiKin(1) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RuikeiKin(1) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiKin(2) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RuikeiKin(2) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiKin(3) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RuikeiKin(3) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiKin(4) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RuikeiKin(4) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HasseiKin(5) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RuikeiKin(5) = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title, Me.KomonsakiID, Me.KomonsakiName, Me.FromJigyoNendoGGG, Me.FromJigyoNendoYY, Me.FromJigyoNendoMM, Me.FromJigyoNendoDD, Me.lblKara, Me.ToJigyoNendoGGG, Me.ToJigyoNendoYY, Me.ToJigyoNendoMM, Me.ToJigyoNendoDD, Me.TeishutsuGengo, Me.TeishutsuNen, Me.TeishutsuTsuki, Me.lblTeishutsu, Me.lblTanni, Me.Tanni, Me.Page, Me.lblPage})
        Me.PageHeader.Height = 1.1!
        Me.PageHeader.Name = "PageHeader"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Visible = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblKamoku, Me.PjCode(1), Me.PjName(1), Me.PjCode(2), Me.PjName(2), Me.PjCode(3), Me.PjName(3), Me.PjCode(4), Me.PjName(4), Me.PjCode(5), Me.PjName(5)})
        Me.GroupHeader2.Height = 0.4!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.GroupHeader2.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuCode, Me.KamokuName, Me.HasseiKin(1), Me.RuikeiKin(1), Me.HasseiKin(2), Me.RuikeiKin(2), Me.HasseiKin(3), Me.RuikeiKin(3), Me.HasseiKin(4), Me.RuikeiKin(4), Me.HasseiKin(5), Me.RuikeiKin(5), Me.Line1})
        Me.Detail.Height = 0.4!
        Me.Detail.Name = "Detail"
        Me.Detail.CanGrow = False
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Visible = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'Title
        '
        Me.Title.Height = 0.2!
        Me.Title.Left = 2.0!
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
        Me.FromJigyoNendoGGG.Left = 3.5!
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
        Me.FromJigyoNendoYY.Left = 3.85!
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
        Me.FromJigyoNendoMM.Left = 4.1!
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
        Me.FromJigyoNendoDD.Left = 4.35!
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
        Me.lblKara.Left = 4.6!
        Me.lblKara.Name = "lblKara"
        Me.lblKara.Style = "font-size: 9pt"
        Me.lblKara.Text = "～"
        Me.lblKara.Top = 0.55!
        Me.lblKara.Width = 0.25!
        '
        'ToJigyoNendoGGG
        '
        Me.ToJigyoNendoGGG.Height = 0.2!
        Me.ToJigyoNendoGGG.Left = 4.85!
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
        Me.ToJigyoNendoYY.Left = 5.199999999999999!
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
        Me.ToJigyoNendoMM.Left = 5.449999999999999!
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
        Me.ToJigyoNendoDD.Left = 5.699999999999999!
        Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
        Me.ToJigyoNendoDD.Style = "font-size: 9pt"
        Me.ToJigyoNendoDD.Text = ""
        Me.ToJigyoNendoDD.Top = 0.55!
        Me.ToJigyoNendoDD.Width = 0.25!
        Me.ToJigyoNendoDD.CanGrow = False
        '
        'TeishutsuGengo
        '
        Me.TeishutsuGengo.Height = 0.2!
        Me.TeishutsuGengo.Left = 3.5!
        Me.TeishutsuGengo.Name = "TeishutsuGengo"
        Me.TeishutsuGengo.Style = "font-size: 9pt"
        Me.TeishutsuGengo.Text = ""
        Me.TeishutsuGengo.Top = 0.8!
        Me.TeishutsuGengo.Width = 0.35!
        Me.TeishutsuGengo.CanGrow = False
        '
        'TeishutsuNen
        '
        Me.TeishutsuNen.Height = 0.2!
        Me.TeishutsuNen.Left = 3.85!
        Me.TeishutsuNen.Name = "TeishutsuNen"
        Me.TeishutsuNen.Style = "font-size: 9pt"
        Me.TeishutsuNen.Text = ""
        Me.TeishutsuNen.Top = 0.8!
        Me.TeishutsuNen.Width = 0.25!
        Me.TeishutsuNen.CanGrow = False
        '
        'TeishutsuTsuki
        '
        Me.TeishutsuTsuki.Height = 0.2!
        Me.TeishutsuTsuki.Left = 4.1!
        Me.TeishutsuTsuki.Name = "TeishutsuTsuki"
        Me.TeishutsuTsuki.Style = "font-size: 9pt"
        Me.TeishutsuTsuki.Text = ""
        Me.TeishutsuTsuki.Top = 0.8!
        Me.TeishutsuTsuki.Width = 0.25!
        Me.TeishutsuTsuki.CanGrow = False
        '
        'lblTeishutsu
        '
        Me.lblTeishutsu.Height = 0.2!
        Me.lblTeishutsu.Left = 4.35!
        Me.lblTeishutsu.Name = "lblTeishutsu"
        Me.lblTeishutsu.Style = "font-size: 9pt"
        Me.lblTeishutsu.Text = "月分"
        Me.lblTeishutsu.Top = 0.8!
        Me.lblTeishutsu.Width = 0.4!
        '
        'lblTanni
        '
        Me.lblTanni.Height = 0.2!
        Me.lblTanni.Left = 6.0!
        Me.lblTanni.Name = "lblTanni"
        Me.lblTanni.Style = "font-size: 9pt"
        Me.lblTanni.Text = "単位："
        Me.lblTanni.Top = 0.8!
        Me.lblTanni.Width = 0.5!
        '
        'Tanni
        '
        Me.Tanni.Height = 0.2!
        Me.Tanni.Left = 6.5!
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
        Me.Page.Left = 6.6!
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
        Me.lblPage.Left = 7.0!
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Style = "font-size: 9pt"
        Me.lblPage.Text = "頁"
        Me.lblPage.Top = 0.1!
        Me.lblPage.Width = 0.3!
        '
        'lblKamoku
        '
        Me.lblKamoku.Height = 0.2!
        Me.lblKamoku.Left = 0!
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Style = "font-size: 9pt"
        Me.lblKamoku.Text = "科　目"
        Me.lblKamoku.Top = 0!
        Me.lblKamoku.Width = 2.0!
        '
        'PjCode1
        '
        Me.PjCode(1).Height = 0.2!
        Me.PjCode(1).Left = 2.0!
        Me.PjCode(1).Name = "PjCode1"
        Me.PjCode(1).Style = "font-size: 9pt; text-align: center"
        Me.PjCode(1).Text = ""
        Me.PjCode(1).Top = 0!
        Me.PjCode(1).Width = 1.06!
        Me.PjCode(1).CanGrow = False
        '
        'PjName1
        '
        Me.PjName(1).Height = 0.2!
        Me.PjName(1).Left = 2.0!
        Me.PjName(1).Name = "PjName1"
        Me.PjName(1).Style = "font-size: 9pt; text-align: center"
        Me.PjName(1).Text = ""
        Me.PjName(1).Top = 0.2!
        Me.PjName(1).Width = 1.06!
        Me.PjName(1).CanGrow = False
        '
        'PjCode2
        '
        Me.PjCode(2).Height = 0.2!
        Me.PjCode(2).Left = 3.06!
        Me.PjCode(2).Name = "PjCode2"
        Me.PjCode(2).Style = "font-size: 9pt; text-align: center"
        Me.PjCode(2).Text = ""
        Me.PjCode(2).Top = 0!
        Me.PjCode(2).Width = 1.06!
        Me.PjCode(2).CanGrow = False
        '
        'PjName2
        '
        Me.PjName(2).Height = 0.2!
        Me.PjName(2).Left = 3.06!
        Me.PjName(2).Name = "PjName2"
        Me.PjName(2).Style = "font-size: 9pt; text-align: center"
        Me.PjName(2).Text = ""
        Me.PjName(2).Top = 0.2!
        Me.PjName(2).Width = 1.06!
        Me.PjName(2).CanGrow = False
        '
        'PjCode3
        '
        Me.PjCode(3).Height = 0.2!
        Me.PjCode(3).Left = 4.12!
        Me.PjCode(3).Name = "PjCode3"
        Me.PjCode(3).Style = "font-size: 9pt; text-align: center"
        Me.PjCode(3).Text = ""
        Me.PjCode(3).Top = 0!
        Me.PjCode(3).Width = 1.06!
        Me.PjCode(3).CanGrow = False
        '
        'PjName3
        '
        Me.PjName(3).Height = 0.2!
        Me.PjName(3).Left = 4.12!
        Me.PjName(3).Name = "PjName3"
        Me.PjName(3).Style = "font-size: 9pt; text-align: center"
        Me.PjName(3).Text = ""
        Me.PjName(3).Top = 0.2!
        Me.PjName(3).Width = 1.06!
        Me.PjName(3).CanGrow = False
        '
        'PjCode4
        '
        Me.PjCode(4).Height = 0.2!
        Me.PjCode(4).Left = 5.18!
        Me.PjCode(4).Name = "PjCode4"
        Me.PjCode(4).Style = "font-size: 9pt; text-align: center"
        Me.PjCode(4).Text = ""
        Me.PjCode(4).Top = 0!
        Me.PjCode(4).Width = 1.06!
        Me.PjCode(4).CanGrow = False
        '
        'PjName4
        '
        Me.PjName(4).Height = 0.2!
        Me.PjName(4).Left = 5.18!
        Me.PjName(4).Name = "PjName4"
        Me.PjName(4).Style = "font-size: 9pt; text-align: center"
        Me.PjName(4).Text = ""
        Me.PjName(4).Top = 0.2!
        Me.PjName(4).Width = 1.06!
        Me.PjName(4).CanGrow = False
        '
        'PjCode5
        '
        Me.PjCode(5).Height = 0.2!
        Me.PjCode(5).Left = 6.24!
        Me.PjCode(5).Name = "PjCode5"
        Me.PjCode(5).Style = "font-size: 9pt; text-align: center"
        Me.PjCode(5).Text = ""
        Me.PjCode(5).Top = 0!
        Me.PjCode(5).Width = 1.06!
        Me.PjCode(5).CanGrow = False
        '
        'PjName5
        '
        Me.PjName(5).Height = 0.2!
        Me.PjName(5).Left = 6.24!
        Me.PjName(5).Name = "PjName5"
        Me.PjName(5).Style = "font-size: 9pt; text-align: center"
        Me.PjName(5).Text = ""
        Me.PjName(5).Top = 0.2!
        Me.PjName(5).Width = 1.06!
        Me.PjName(5).CanGrow = False
        '
        'KamokuCode
        '
        Me.KamokuCode.Height = 0.2!
        Me.KamokuCode.Left = 0!
        Me.KamokuCode.Name = "KamokuCode"
        Me.KamokuCode.Style = "font-size: 9pt"
        Me.KamokuCode.Text = ""
        Me.KamokuCode.Top = 0!
        Me.KamokuCode.Width = 0.4!
        Me.KamokuCode.CanGrow = False
        '
        'KamokuName
        '
        Me.KamokuName.Height = 0.2!
        Me.KamokuName.Left = 0.4!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-size: 9pt"
        Me.KamokuName.Text = ""
        Me.KamokuName.Top = 0!
        Me.KamokuName.Width = 1.6!
        Me.KamokuName.CanGrow = False
        '
        'HasseiKin1
        '
        Me.HasseiKin(1).Height = 0.2!
        Me.HasseiKin(1).Left = 2.0!
        Me.HasseiKin(1).Name = "HasseiKin1"
        Me.HasseiKin(1).Style = "font-size: 9pt; text-align: right"
        Me.HasseiKin(1).Text = ""
        Me.HasseiKin(1).Top = 0!
        Me.HasseiKin(1).Width = 1.06!
        Me.HasseiKin(1).CanGrow = False
        '
        'RuikeiKin1
        '
        Me.RuikeiKin(1).Height = 0.2!
        Me.RuikeiKin(1).Left = 2.0!
        Me.RuikeiKin(1).Name = "RuikeiKin1"
        Me.RuikeiKin(1).Style = "font-size: 9pt; text-align: right"
        Me.RuikeiKin(1).Text = ""
        Me.RuikeiKin(1).Top = 0.2!
        Me.RuikeiKin(1).Width = 1.06!
        Me.RuikeiKin(1).CanGrow = False
        '
        'HasseiKin2
        '
        Me.HasseiKin(2).Height = 0.2!
        Me.HasseiKin(2).Left = 3.06!
        Me.HasseiKin(2).Name = "HasseiKin2"
        Me.HasseiKin(2).Style = "font-size: 9pt; text-align: right"
        Me.HasseiKin(2).Text = ""
        Me.HasseiKin(2).Top = 0!
        Me.HasseiKin(2).Width = 1.06!
        Me.HasseiKin(2).CanGrow = False
        '
        'RuikeiKin2
        '
        Me.RuikeiKin(2).Height = 0.2!
        Me.RuikeiKin(2).Left = 3.06!
        Me.RuikeiKin(2).Name = "RuikeiKin2"
        Me.RuikeiKin(2).Style = "font-size: 9pt; text-align: right"
        Me.RuikeiKin(2).Text = ""
        Me.RuikeiKin(2).Top = 0.2!
        Me.RuikeiKin(2).Width = 1.06!
        Me.RuikeiKin(2).CanGrow = False
        '
        'HasseiKin3
        '
        Me.HasseiKin(3).Height = 0.2!
        Me.HasseiKin(3).Left = 4.12!
        Me.HasseiKin(3).Name = "HasseiKin3"
        Me.HasseiKin(3).Style = "font-size: 9pt; text-align: right"
        Me.HasseiKin(3).Text = ""
        Me.HasseiKin(3).Top = 0!
        Me.HasseiKin(3).Width = 1.06!
        Me.HasseiKin(3).CanGrow = False
        '
        'RuikeiKin3
        '
        Me.RuikeiKin(3).Height = 0.2!
        Me.RuikeiKin(3).Left = 4.12!
        Me.RuikeiKin(3).Name = "RuikeiKin3"
        Me.RuikeiKin(3).Style = "font-size: 9pt; text-align: right"
        Me.RuikeiKin(3).Text = ""
        Me.RuikeiKin(3).Top = 0.2!
        Me.RuikeiKin(3).Width = 1.06!
        Me.RuikeiKin(3).CanGrow = False
        '
        'HasseiKin4
        '
        Me.HasseiKin(4).Height = 0.2!
        Me.HasseiKin(4).Left = 5.18!
        Me.HasseiKin(4).Name = "HasseiKin4"
        Me.HasseiKin(4).Style = "font-size: 9pt; text-align: right"
        Me.HasseiKin(4).Text = ""
        Me.HasseiKin(4).Top = 0!
        Me.HasseiKin(4).Width = 1.06!
        Me.HasseiKin(4).CanGrow = False
        '
        'RuikeiKin4
        '
        Me.RuikeiKin(4).Height = 0.2!
        Me.RuikeiKin(4).Left = 5.18!
        Me.RuikeiKin(4).Name = "RuikeiKin4"
        Me.RuikeiKin(4).Style = "font-size: 9pt; text-align: right"
        Me.RuikeiKin(4).Text = ""
        Me.RuikeiKin(4).Top = 0.2!
        Me.RuikeiKin(4).Width = 1.06!
        Me.RuikeiKin(4).CanGrow = False
        '
        'HasseiKin5
        '
        Me.HasseiKin(5).Height = 0.2!
        Me.HasseiKin(5).Left = 6.24!
        Me.HasseiKin(5).Name = "HasseiKin5"
        Me.HasseiKin(5).Style = "font-size: 9pt; text-align: right"
        Me.HasseiKin(5).Text = ""
        Me.HasseiKin(5).Top = 0!
        Me.HasseiKin(5).Width = 1.06!
        Me.HasseiKin(5).CanGrow = False
        '
        'RuikeiKin5
        '
        Me.RuikeiKin(5).Height = 0.2!
        Me.RuikeiKin(5).Left = 6.24!
        Me.RuikeiKin(5).Name = "RuikeiKin5"
        Me.RuikeiKin(5).Style = "font-size: 9pt; text-align: right"
        Me.RuikeiKin(5).Text = ""
        Me.RuikeiKin(5).Top = 0.2!
        Me.RuikeiKin(5).Width = 1.06!
        Me.RuikeiKin(5).CanGrow = False
        '
        'Line1
        '
        Me.Line1.Name = "Line1"
        Me.Line1.LineWeight = 1!
        Me.Line1.Visible = False
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.3!
        Me.Line1.Y1 = 0.39!
        Me.Line1.Y2 = 0.39!
        '
        'ZaiPjSonnekiOutputEdit
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.4!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.3!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
    End Sub
    #End Region

End Class
