Partial Public Class ZaiKsKessanshoKabuTate2OutputEditSub

    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKabuTate2OutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblTokiHendogaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKabunushiShihon = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblShihonJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaShihonJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonkin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblShohonJunbikin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonJoyoTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJunbikin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaRiekiJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKurikoshiRieki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJoyoTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJikoKabushiki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKabunushiShihonTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHyokaKansanSagaku = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaYuken1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaYuken2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKurinobeHejjiSoneki = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHyokaTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShinkabuYoyakuken = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZenkimatsuZandaka = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblShinkabuHakko = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJoyokinHaito = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJikoKabushiki1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJikoKabushiki2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKabunushiShihonIgai1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKabunushiShihonIgai2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKabunushiShihonIgai3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTokihendogakuTotal1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTokimatsuZandaka = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTokihendogakuTotal2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RowName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RowName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuA16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuB16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuC16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuD16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuE16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuF16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuG16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KingakuH16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TokiJunriekiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTokiHendogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaShihonJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohonJunbikin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJoyoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJunbikin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaRiekiJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKurikoshiRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJoyoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJikoKabushiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihonTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHyokaKansanSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaYuken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaYuken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKurinobeHejjiSoneki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHyokaTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShinkabuYoyakuken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZenkimatsuZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShinkabuHakko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJoyokinHaito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJikoKabushiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJikoKabushiki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihonIgai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihonIgai2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihonIgai3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTokihendogakuTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTokimatsuZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTokihendogakuTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RowName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RowName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuA16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuC16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuD16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuE16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuF16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuG16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KingakuH16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokiJunriekiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTokiHendogaku, Me.FromJigyoNendo, Me.KomonsakiName, Me.Line, Me.Line1, Me.Line7, Me.lblKabunushiShihon, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.lblShihonJoyokin, Me.lblSonotaShihonJoyokin, Me.lblShihonkin, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line22, Me.Line23, Me.Line25, Me.Line24, Me.Line26, Me.lblShohonJunbikin, Me.lblShihonJoyoTotal, Me.lblRiekiJunbikin, Me.lblRiekiJoyokin, Me.lblSonotaRiekiJoyokin, Me.lblKurikoshiRieki, Me.lblRiekiJoyoTotal, Me.lblJikoKabushiki, Me.lblKabunushiShihonTotal, Me.lblHyokaKansanSagaku, Me.lblSonotaYuken1, Me.lblSonotaYuken2, Me.lblKurinobeHejjiSoneki, Me.lblHyokaTotal, Me.lblShinkabuYoyakuken, Me.lblJun, Me.lblZenkimatsuZandaka, Me.Line31, Me.lblShinkabuHakko, Me.lblJoyokinHaito, Me.lblJikoKabushiki1, Me.lblJikoKabushiki2, Me.lblKabunushiShihonIgai1, Me.lblKabunushiShihonIgai2, Me.lblKabunushiShihonIgai3, Me.lblTokihendogakuTotal1, Me.lblTokimatsuZandaka, Me.lblTokihendogakuTotal2, Me.RowName2, Me.KingakuE1, Me.RowName1, Me.KingakuA1, Me.KingakuB1, Me.KingakuC1, Me.KingakuD1, Me.KingakuF1, Me.KingakuG1, Me.KingakuH1, Me.KingakuA2, Me.KingakuB2, Me.KingakuC2, Me.KingakuD2, Me.KingakuE2, Me.KingakuF2, Me.KingakuG2, Me.KingakuH2, Me.KingakuA3, Me.KingakuB3, Me.KingakuC3, Me.KingakuD3, Me.KingakuE3, Me.KingakuF3, Me.KingakuG3, Me.KingakuH3, Me.KingakuA4, Me.KingakuB4, Me.KingakuC4, Me.KingakuD4, Me.KingakuE4, Me.KingakuF4, Me.KingakuG4, Me.KingakuH4, Me.KingakuA5, Me.KingakuB5, Me.KingakuC5, Me.KingakuD5, Me.KingakuE5, Me.KingakuF5, Me.KingakuG5, Me.KingakuH5, Me.KingakuA6, Me.KingakuB6, Me.KingakuC6, Me.KingakuD6, Me.KingakuE6, Me.KingakuF6, Me.KingakuG6, Me.KingakuH6, Me.KingakuA7, Me.KingakuB7, Me.KingakuC7, Me.KingakuD7, Me.KingakuE7, Me.KingakuF7, Me.KingakuG7, Me.KingakuH7, Me.KingakuA8, Me.KingakuB8, Me.KingakuC8, Me.KingakuD8, Me.KingakuE8, Me.KingakuF8, Me.KingakuG8, Me.KingakuH8, Me.KingakuA9, Me.KingakuB9, Me.KingakuC9, Me.KingakuD9, Me.KingakuE9, Me.KingakuF9, Me.KingakuG9, Me.KingakuH9, Me.KingakuA10, Me.KingakuB10, Me.KingakuC10, Me.KingakuD10, Me.KingakuE10, Me.KingakuF10, Me.KingakuG10, Me.KingakuH10, Me.KingakuA11, Me.KingakuB11, Me.KingakuC11, Me.KingakuD11, Me.KingakuE11, Me.KingakuF11, Me.KingakuG11, Me.KingakuH11, Me.KingakuA12, Me.KingakuB12, Me.KingakuC12, Me.KingakuD12, Me.KingakuE12, Me.KingakuF12, Me.KingakuG12, Me.KingakuH12, Me.KingakuA13, Me.KingakuB13, Me.KingakuC13, Me.KingakuD13, Me.KingakuE13, Me.KingakuF13, Me.KingakuG13, Me.KingakuH13, Me.KingakuA14, Me.KingakuB14, Me.KingakuC14, Me.KingakuD14, Me.KingakuE14, Me.KingakuF14, Me.KingakuG14, Me.KingakuH14, Me.KingakuA15, Me.KingakuB15, Me.KingakuC15, Me.KingakuD15, Me.KingakuE15, Me.KingakuF15, Me.KingakuG15, Me.KingakuH15, Me.KingakuA16, Me.KingakuB16, Me.KingakuC16, Me.KingakuD16, Me.KingakuE16, Me.KingakuF16, Me.KingakuG16, Me.KingakuH16, Me.Title, Me.lblVersion_1_0_10, Me.ToJigyoNendo, Me.Tanni, Me.TokiJunriekiName, Me.Line2, Me.Line32, Me.Line33, Me.Line3, Me.Line30, Me.Line29, Me.Line28, Me.Line27, Me.Line6, Me.Line5, Me.Line4, Me.Line8, Me.Line9, Me.Line21})
        Me.Detail.Height = 9.416667!
        Me.Detail.Name = "Detail"
        '
        'lblTokiHendogaku
        '
        Me.lblTokiHendogaku.Height = 0.5!
        Me.lblTokiHendogaku.HyperLink = Nothing
        Me.lblTokiHendogaku.Left = 2.0625!
        Me.lblTokiHendogaku.Name = "lblTokiHendogaku"
        Me.lblTokiHendogaku.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblTokiHendogaku.Text = "当　期　変　動　額"
        Me.lblTokiHendogaku.Top = 0.8125!
        Me.lblTokiHendogaku.Width = 3.625!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.188!
        Me.FromJigyoNendo.Left = 5.422!
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-size: 9pt; text-align: right; vertical-align: middle; white-space: nowrap; " &
    "ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日"
        Me.FromJigyoNendo.Top = 0.484!
        Me.FromJigyoNendo.Width = 1.625!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.188!
        Me.KomonsakiName.Left = 0.078!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸ５６７８９０"
        Me.KomonsakiName.Top = 0.625!
        Me.KomonsakiName.Width = 3.125!
        '
        'Line
        '
        Me.Line.Height = 0!
        Me.Line.Left = 0.006!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.8!
        Me.Line.Width = 7.05!
        Me.Line.X1 = 0.006!
        Me.Line.X2 = 7.056!
        Me.Line.Y1 = 0.8!
        Me.Line.Y2 = 0.8!
        '
        'Line1
        '
        Me.Line1.Height = 8.55!
        Me.Line1.Left = 0.012!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.8!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 0.012!
        Me.Line1.X2 = 0.012!
        Me.Line1.Y1 = 0.8!
        Me.Line1.Y2 = 9.35!
        '
        'Line7
        '
        Me.Line7.Height = 8.55!
        Me.Line7.Left = 7.055!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.8!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 7.055!
        Me.Line7.X2 = 7.055!
        Me.Line7.Y1 = 0.8!
        Me.Line7.Y2 = 9.35!
        '
        'lblKabunushiShihon
        '
        Me.lblKabunushiShihon.Height = 0.68!
        Me.lblKabunushiShihon.HyperLink = Nothing
        Me.lblKabunushiShihon.Left = 0.018!
        Me.lblKabunushiShihon.Name = "lblKabunushiShihon"
        Me.lblKabunushiShihon.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.lblKabunushiShihon.Text = "株主資本　"
        Me.lblKabunushiShihon.Top = 4.063!
        Me.lblKabunushiShihon.Width = 0.1591667!
        '
        'Line10
        '
        Me.Line10.Height = 1.41!
        Me.Line10.Left = 0.516!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 4.18!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 0.516!
        Me.Line10.X2 = 0.516!
        Me.Line10.Y1 = 4.18!
        Me.Line10.Y2 = 5.59!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.176!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 2.3!
        Me.Line11.Width = 6.88!
        Me.Line11.X1 = 0.176!
        Me.Line11.X2 = 7.056!
        Me.Line11.Y1 = 2.3!
        Me.Line11.Y2 = 2.3!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.346!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 2.77!
        Me.Line12.Width = 6.71!
        Me.Line12.X1 = 0.346!
        Me.Line12.X2 = 7.056!
        Me.Line12.Y1 = 2.77!
        Me.Line12.Y2 = 2.77!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.346!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 3.24!
        Me.Line13.Width = 6.71!
        Me.Line13.X1 = 0.346!
        Me.Line13.X2 = 7.056!
        Me.Line13.Y1 = 3.24!
        Me.Line13.Y2 = 3.24!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.176!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 3.71!
        Me.Line14.Width = 6.88!
        Me.Line14.X1 = 0.176!
        Me.Line14.X2 = 7.056!
        Me.Line14.Y1 = 3.71!
        Me.Line14.Y2 = 3.71!
        '
        'lblShihonJoyokin
        '
        Me.lblShihonJoyokin.Height = 0.813!
        Me.lblShihonJoyokin.HyperLink = Nothing
        Me.lblShihonJoyokin.Left = 0.19!
        Me.lblShihonJoyokin.Name = "lblShihonJoyokin"
        Me.lblShihonJoyokin.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblShihonJoyokin.Text = "資本剰余金　"
        Me.lblShihonJoyokin.Top = 2.61!
        Me.lblShihonJoyokin.Width = 0.1591667!
        '
        'lblSonotaShihonJoyokin
        '
        Me.lblSonotaShihonJoyokin.Height = 0.1875!
        Me.lblSonotaShihonJoyokin.HyperLink = Nothing
        Me.lblSonotaShihonJoyokin.Left = 0.390625!
        Me.lblSonotaShihonJoyokin.Name = "lblSonotaShihonJoyokin"
        Me.lblSonotaShihonJoyokin.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.lblSonotaShihonJoyokin.Text = "その他資本剰余金"
        Me.lblSonotaShihonJoyokin.Top = 2.91125!
        Me.lblSonotaShihonJoyokin.Width = 0.9375!
        '
        'lblShihonkin
        '
        Me.lblShihonkin.Height = 0.171875!
        Me.lblShihonkin.HyperLink = Nothing
        Me.lblShihonkin.Left = 0.21875!
        Me.lblShihonkin.Name = "lblShihonkin"
        Me.lblShihonkin.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblShihonkin.Text = "資本金"
        Me.lblShihonkin.Top = 1.979063!
        Me.lblShihonkin.Width = 1.125!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.346!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 4.18!
        Me.Line15.Width = 6.71!
        Me.Line15.X1 = 0.346!
        Me.Line15.X2 = 7.056!
        Me.Line15.Y1 = 4.18!
        Me.Line15.Y2 = 4.18!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.516!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.65!
        Me.Line16.Width = 6.54!
        Me.Line16.X1 = 0.516!
        Me.Line16.X2 = 7.056!
        Me.Line16.Y1 = 4.65!
        Me.Line16.Y2 = 4.65!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.516!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 5.12!
        Me.Line17.Width = 6.54!
        Me.Line17.X1 = 0.516!
        Me.Line17.X2 = 7.056!
        Me.Line17.Y1 = 5.12!
        Me.Line17.Y2 = 5.12!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.346!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 5.59!
        Me.Line18.Width = 6.71!
        Me.Line18.X1 = 0.346!
        Me.Line18.X2 = 7.056!
        Me.Line18.Y1 = 5.59!
        Me.Line18.Y2 = 5.59!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.176!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 6.06!
        Me.Line19.Width = 6.88!
        Me.Line19.X1 = 0.176!
        Me.Line19.X2 = 7.056!
        Me.Line19.Y1 = 6.06!
        Me.Line19.Y2 = 6.06!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.176!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 6.53!
        Me.Line20.Width = 6.88!
        Me.Line20.X1 = 0.176!
        Me.Line20.X2 = 7.056!
        Me.Line20.Y1 = 6.53!
        Me.Line20.Y2 = 6.53!
        '
        'Line22
        '
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 0.176!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 7.47!
        Me.Line22.Width = 6.88!
        Me.Line22.X1 = 0.176!
        Me.Line22.X2 = 7.056!
        Me.Line22.Y1 = 7.47!
        Me.Line22.Y2 = 7.47!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 0.176!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 7.94!
        Me.Line23.Width = 6.88!
        Me.Line23.X1 = 0.176!
        Me.Line23.X2 = 7.056!
        Me.Line23.Y1 = 7.94!
        Me.Line23.Y2 = 7.94!
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 0.006!
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 8.41!
        Me.Line25.Width = 7.05!
        Me.Line25.X1 = 0.006!
        Me.Line25.X2 = 7.056!
        Me.Line25.Y1 = 8.41!
        Me.Line25.Y2 = 8.41!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 0.006!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 8.88!
        Me.Line24.Width = 7.05!
        Me.Line24.X1 = 0.006!
        Me.Line24.X2 = 7.056!
        Me.Line24.Y1 = 8.88!
        Me.Line24.Y2 = 8.88!
        '
        'Line26
        '
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 0.006!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 9.35!
        Me.Line26.Width = 7.05!
        Me.Line26.X1 = 0.006!
        Me.Line26.X2 = 7.056!
        Me.Line26.Y1 = 9.35!
        Me.Line26.Y2 = 9.35!
        '
        'lblShohonJunbikin
        '
        Me.lblShohonJunbikin.Height = 0.203125!
        Me.lblShohonJunbikin.HyperLink = Nothing
        Me.lblShohonJunbikin.Left = 0.390625!
        Me.lblShohonJunbikin.Name = "lblShohonJunbikin"
        Me.lblShohonJunbikin.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblShohonJunbikin.Text = "資本準備金"
        Me.lblShohonJunbikin.Top = 2.433437!
        Me.lblShohonJunbikin.Width = 0.9375!
        '
        'lblShihonJoyoTotal
        '
        Me.lblShihonJoyoTotal.Height = 0.25!
        Me.lblShihonJoyoTotal.HyperLink = Nothing
        Me.lblShihonJoyoTotal.Left = 0.359375!
        Me.lblShihonJoyoTotal.Name = "lblShihonJoyoTotal"
        Me.lblShihonJoyoTotal.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblShihonJoyoTotal.Text = "資本剰余金合計"
        Me.lblShihonJoyoTotal.Top = 3.35!
        Me.lblShihonJoyoTotal.Width = 1.0!
        '
        'lblRiekiJunbikin
        '
        Me.lblRiekiJunbikin.Height = 0.203125!
        Me.lblRiekiJunbikin.HyperLink = Nothing
        Me.lblRiekiJunbikin.Left = 0.390625!
        Me.lblRiekiJunbikin.Name = "lblRiekiJunbikin"
        Me.lblRiekiJunbikin.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblRiekiJunbikin.Text = "利益準備金"
        Me.lblRiekiJunbikin.Top = 3.843437!
        Me.lblRiekiJunbikin.Width = 0.9375!
        '
        'lblRiekiJoyokin
        '
        Me.lblRiekiJoyokin.Height = 0.813!
        Me.lblRiekiJoyokin.HyperLink = Nothing
        Me.lblRiekiJoyokin.Left = 0.19!
        Me.lblRiekiJoyokin.Name = "lblRiekiJoyokin"
        Me.lblRiekiJoyokin.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblRiekiJoyokin.Text = "利益剰余金　"
        Me.lblRiekiJoyokin.Top = 4.485!
        Me.lblRiekiJoyokin.Width = 0.1591667!
        '
        'lblSonotaRiekiJoyokin
        '
        Me.lblSonotaRiekiJoyokin.Height = 1.375!
        Me.lblSonotaRiekiJoyokin.HyperLink = Nothing
        Me.lblSonotaRiekiJoyokin.Left = 0.358!
        Me.lblSonotaRiekiJoyokin.Name = "lblSonotaRiekiJoyokin"
        Me.lblSonotaRiekiJoyokin.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblSonotaRiekiJoyokin.Text = "その他利益剰余金　"
        Me.lblSonotaRiekiJoyokin.Top = 4.188!
        Me.lblSonotaRiekiJoyokin.Width = 0.1591667!
        '
        'lblKurikoshiRieki
        '
        Me.lblKurikoshiRieki.Height = 0.1875!
        Me.lblKurikoshiRieki.HyperLink = Nothing
        Me.lblKurikoshiRieki.Left = 0.546875!
        Me.lblKurikoshiRieki.Name = "lblKurikoshiRieki"
        Me.lblKurikoshiRieki.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.lblKurikoshiRieki.Text = "繰越利益剰余金"
        Me.lblKurikoshiRieki.Top = 5.26125!
        Me.lblKurikoshiRieki.Width = 0.8125!
        '
        'lblRiekiJoyoTotal
        '
        Me.lblRiekiJoyoTotal.Height = 0.25!
        Me.lblRiekiJoyoTotal.HyperLink = Nothing
        Me.lblRiekiJoyoTotal.Left = 0.359375!
        Me.lblRiekiJoyoTotal.Name = "lblRiekiJoyoTotal"
        Me.lblRiekiJoyoTotal.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblRiekiJoyoTotal.Text = "利益剰余金合計"
        Me.lblRiekiJoyoTotal.Top = 5.7!
        Me.lblRiekiJoyoTotal.Width = 1.0!
        '
        'lblJikoKabushiki
        '
        Me.lblJikoKabushiki.Height = 0.171875!
        Me.lblJikoKabushiki.HyperLink = Nothing
        Me.lblJikoKabushiki.Left = 0.1875!
        Me.lblJikoKabushiki.Name = "lblJikoKabushiki"
        Me.lblJikoKabushiki.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblJikoKabushiki.Text = "自己株式"
        Me.lblJikoKabushiki.Top = 6.209063!
        Me.lblJikoKabushiki.Width = 1.1875!
        '
        'lblKabunushiShihonTotal
        '
        Me.lblKabunushiShihonTotal.Height = 0.171875!
        Me.lblKabunushiShihonTotal.HyperLink = Nothing
        Me.lblKabunushiShihonTotal.Left = 0.1875!
        Me.lblKabunushiShihonTotal.Name = "lblKabunushiShihonTotal"
        Me.lblKabunushiShihonTotal.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblKabunushiShihonTotal.Text = "株主資本合計"
        Me.lblKabunushiShihonTotal.Top = 6.679063!
        Me.lblKabunushiShihonTotal.Width = 1.1875!
        '
        'lblHyokaKansanSagaku
        '
        Me.lblHyokaKansanSagaku.Height = 1.4375!
        Me.lblHyokaKansanSagaku.HyperLink = Nothing
        Me.lblHyokaKansanSagaku.Left = 0.018!
        Me.lblHyokaKansanSagaku.Name = "lblHyokaKansanSagaku"
        Me.lblHyokaKansanSagaku.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.lblHyokaKansanSagaku.Text = "評価・換算差額等　"
        Me.lblHyokaKansanSagaku.Top = 7.0!
        Me.lblHyokaKansanSagaku.Width = 0.1591667!
        '
        'lblSonotaYuken1
        '
        Me.lblSonotaYuken1.Height = 0.171875!
        Me.lblSonotaYuken1.HyperLink = Nothing
        Me.lblSonotaYuken1.Left = 0.1875!
        Me.lblSonotaYuken1.Name = "lblSonotaYuken1"
        Me.lblSonotaYuken1.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblSonotaYuken1.Text = "その他有価証券"
        Me.lblSonotaYuken1.Top = 7.073333!
        Me.lblSonotaYuken1.Width = 1.1875!
        '
        'lblSonotaYuken2
        '
        Me.lblSonotaYuken2.Height = 0.171875!
        Me.lblSonotaYuken2.HyperLink = Nothing
        Me.lblSonotaYuken2.Left = 0.1875!
        Me.lblSonotaYuken2.Name = "lblSonotaYuken2"
        Me.lblSonotaYuken2.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblSonotaYuken2.Text = "評価差額金"
        Me.lblSonotaYuken2.Top = 7.224792!
        Me.lblSonotaYuken2.Width = 1.1875!
        '
        'lblKurinobeHejjiSoneki
        '
        Me.lblKurinobeHejjiSoneki.Height = 0.171875!
        Me.lblKurinobeHejjiSoneki.HyperLink = Nothing
        Me.lblKurinobeHejjiSoneki.Left = 0.1875!
        Me.lblKurinobeHejjiSoneki.Name = "lblKurinobeHejjiSoneki"
        Me.lblKurinobeHejjiSoneki.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblKurinobeHejjiSoneki.Text = "繰延ヘッジ損益"
        Me.lblKurinobeHejjiSoneki.Top = 7.625!
        Me.lblKurinobeHejjiSoneki.Width = 1.1875!
        '
        'lblHyokaTotal
        '
        Me.lblHyokaTotal.Height = 0.1875!
        Me.lblHyokaTotal.HyperLink = Nothing
        Me.lblHyokaTotal.Left = 0.188!
        Me.lblHyokaTotal.Name = "lblHyokaTotal"
        Me.lblHyokaTotal.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.lblHyokaTotal.Text = "評価・換算差額等合計"
        Me.lblHyokaTotal.Top = 8.1!
        Me.lblHyokaTotal.Width = 1.1875!
        '
        'lblShinkabuYoyakuken
        '
        Me.lblShinkabuYoyakuken.Height = 0.171875!
        Me.lblShinkabuYoyakuken.HyperLink = Nothing
        Me.lblShinkabuYoyakuken.Left = 0.0625!
        Me.lblShinkabuYoyakuken.Name = "lblShinkabuYoyakuken"
        Me.lblShinkabuYoyakuken.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblShinkabuYoyakuken.Text = "新株予約権"
        Me.lblShinkabuYoyakuken.Top = 8.559062!
        Me.lblShinkabuYoyakuken.Width = 1.3125!
        '
        'lblJun
        '
        Me.lblJun.Height = 0.171875!
        Me.lblJun.HyperLink = Nothing
        Me.lblJun.Left = 0.0625!
        Me.lblJun.Name = "lblJun"
        Me.lblJun.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblJun.Text = "純資産合計"
        Me.lblJun.Top = 9.029062!
        Me.lblJun.Width = 1.3125!
        '
        'lblZenkimatsuZandaka
        '
        Me.lblZenkimatsuZandaka.Height = 0.203125!
        Me.lblZenkimatsuZandaka.HyperLink = Nothing
        Me.lblZenkimatsuZandaka.Left = 1.391!
        Me.lblZenkimatsuZandaka.Name = "lblZenkimatsuZandaka"
        Me.lblZenkimatsuZandaka.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblZenkimatsuZandaka.Text = "当期首残高"
        Me.lblZenkimatsuZandaka.Top = 1.25!
        Me.lblZenkimatsuZandaka.Width = 0.6875!
        '
        'Line31
        '
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 2.086!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 1.315!
        Me.Line31.Width = 3.555!
        Me.Line31.X1 = 2.086!
        Me.Line31.X2 = 5.641!
        Me.Line31.Y1 = 1.315!
        Me.Line31.Y2 = 1.315!
        '
        'lblShinkabuHakko
        '
        Me.lblShinkabuHakko.Height = 0.203125!
        Me.lblShinkabuHakko.HyperLink = Nothing
        Me.lblShinkabuHakko.Left = 2.09775!
        Me.lblShinkabuHakko.Name = "lblShinkabuHakko"
        Me.lblShinkabuHakko.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblShinkabuHakko.Text = "新株の発行"
        Me.lblShinkabuHakko.Top = 1.5!
        Me.lblShinkabuHakko.Width = 0.6875!
        '
        'lblJoyokinHaito
        '
        Me.lblJoyokinHaito.Height = 0.203125!
        Me.lblJoyokinHaito.HyperLink = Nothing
        Me.lblJoyokinHaito.Left = 2.74625!
        Me.lblJoyokinHaito.Name = "lblJoyokinHaito"
        Me.lblJoyokinHaito.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblJoyokinHaito.Text = "剰余金の配当"
        Me.lblJoyokinHaito.Top = 1.5!
        Me.lblJoyokinHaito.Width = 0.8125!
        '
        'lblJikoKabushiki1
        '
        Me.lblJikoKabushiki1.Height = 0.203125!
        Me.lblJikoKabushiki1.HyperLink = Nothing
        Me.lblJikoKabushiki1.Left = 4.23075!
        Me.lblJikoKabushiki1.Name = "lblJikoKabushiki1"
        Me.lblJikoKabushiki1.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblJikoKabushiki1.Text = "自己株式の"
        Me.lblJikoKabushiki1.Top = 1.421875!
        Me.lblJikoKabushiki1.Width = 0.6875!
        '
        'lblJikoKabushiki2
        '
        Me.lblJikoKabushiki2.Height = 0.203125!
        Me.lblJikoKabushiki2.HyperLink = Nothing
        Me.lblJikoKabushiki2.Left = 4.23075!
        Me.lblJikoKabushiki2.Name = "lblJikoKabushiki2"
        Me.lblJikoKabushiki2.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblJikoKabushiki2.Text = "処分"
        Me.lblJikoKabushiki2.Top = 1.5625!
        Me.lblJikoKabushiki2.Width = 0.6875!
        '
        'lblKabunushiShihonIgai1
        '
        Me.lblKabunushiShihonIgai1.Height = 0.171875!
        Me.lblKabunushiShihonIgai1.HyperLink = Nothing
        Me.lblKabunushiShihonIgai1.Left = 4.879!
        Me.lblKabunushiShihonIgai1.Name = "lblKabunushiShihonIgai1"
        Me.lblKabunushiShihonIgai1.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblKabunushiShihonIgai1.Text = "株主資本以外"
        Me.lblKabunushiShihonIgai1.Top = 1.345!
        Me.lblKabunushiShihonIgai1.Width = 0.8125!
        '
        'lblKabunushiShihonIgai2
        '
        Me.lblKabunushiShihonIgai2.Height = 0.171875!
        Me.lblKabunushiShihonIgai2.HyperLink = Nothing
        Me.lblKabunushiShihonIgai2.Left = 4.87925!
        Me.lblKabunushiShihonIgai2.Name = "lblKabunushiShihonIgai2"
        Me.lblKabunushiShihonIgai2.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblKabunushiShihonIgai2.Text = "の項目の当期"
        Me.lblKabunushiShihonIgai2.Top = 1.492812!
        Me.lblKabunushiShihonIgai2.Width = 0.8125!
        '
        'lblKabunushiShihonIgai3
        '
        Me.lblKabunushiShihonIgai3.Height = 0.171875!
        Me.lblKabunushiShihonIgai3.HyperLink = Nothing
        Me.lblKabunushiShihonIgai3.Left = 4.87925!
        Me.lblKabunushiShihonIgai3.Name = "lblKabunushiShihonIgai3"
        Me.lblKabunushiShihonIgai3.Style = "font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblKabunushiShihonIgai3.Text = "変動額(純額)"
        Me.lblKabunushiShihonIgai3.Top = 1.640625!
        Me.lblKabunushiShihonIgai3.Width = 0.8125!
        '
        'lblTokihendogakuTotal1
        '
        Me.lblTokihendogakuTotal1.Height = 0.203125!
        Me.lblTokihendogakuTotal1.HyperLink = Nothing
        Me.lblTokihendogakuTotal1.Left = 5.656437!
        Me.lblTokihendogakuTotal1.Name = "lblTokihendogakuTotal1"
        Me.lblTokihendogakuTotal1.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblTokihendogakuTotal1.Text = "当期変動額"
        Me.lblTokihendogakuTotal1.Top = 1.1875!
        Me.lblTokihendogakuTotal1.Width = 0.6875!
        '
        'lblTokimatsuZandaka
        '
        Me.lblTokimatsuZandaka.Height = 0.203125!
        Me.lblTokimatsuZandaka.HyperLink = Nothing
        Me.lblTokimatsuZandaka.Left = 6.358!
        Me.lblTokimatsuZandaka.Name = "lblTokimatsuZandaka"
        Me.lblTokimatsuZandaka.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblTokimatsuZandaka.Text = "当期末残高"
        Me.lblTokimatsuZandaka.Top = 1.25!
        Me.lblTokimatsuZandaka.Width = 0.6875!
        '
        'lblTokihendogakuTotal2
        '
        Me.lblTokihendogakuTotal2.Height = 0.171875!
        Me.lblTokihendogakuTotal2.HyperLink = Nothing
        Me.lblTokihendogakuTotal2.Left = 5.656437!
        Me.lblTokihendogakuTotal2.Name = "lblTokihendogakuTotal2"
        Me.lblTokihendogakuTotal2.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblTokihendogakuTotal2.Text = "合計"
        Me.lblTokihendogakuTotal2.Top = 1.34375!
        Me.lblTokihendogakuTotal2.Width = 0.6875!
        '
        'RowName2
        '
        Me.RowName2.Height = 0.313!
        Me.RowName2.Left = 0.542!
        Me.RowName2.Name = "RowName2"
        Me.RowName2.Style = "font-size: 8pt; text-align: center; ddo-char-set: 1"
        Me.RowName2.Text = "１２３４５６７８９０"
        Me.RowName2.Top = 4.734875!
        Me.RowName2.Width = 0.828125!
        '
        'KingakuE1
        '
        Me.KingakuE1.CanGrow = False
        Me.KingakuE1.Height = 0.188!
        Me.KingakuE1.Left = 4.209!
        Me.KingakuE1.MultiLine = False
        Me.KingakuE1.Name = "KingakuE1"
        Me.KingakuE1.OutputFormat = resources.GetString("KingakuE1.OutputFormat")
        Me.KingakuE1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE1.Text = "567,890,123"
        Me.KingakuE1.Top = 1.971!
        Me.KingakuE1.Width = 0.721!
        '
        'RowName1
        '
        Me.RowName1.Height = 0.313!
        Me.RowName1.Left = 0.542!
        Me.RowName1.Name = "RowName1"
        Me.RowName1.Style = "font-size: 8pt; text-align: center; ddo-char-set: 1"
        Me.RowName1.Text = "懸２３４５６懸８９０"
        Me.RowName1.Top = 4.267!
        Me.RowName1.Width = 0.828125!
        '
        'KingakuA1
        '
        Me.KingakuA1.CanGrow = False
        Me.KingakuA1.Height = 0.188!
        Me.KingakuA1.Left = 1.36!
        Me.KingakuA1.MultiLine = False
        Me.KingakuA1.Name = "KingakuA1"
        Me.KingakuA1.OutputFormat = resources.GetString("KingakuA1.OutputFormat")
        Me.KingakuA1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA1.Text = "567,890,123"
        Me.KingakuA1.Top = 1.971!
        Me.KingakuA1.Width = 0.721!
        '
        'KingakuB1
        '
        Me.KingakuB1.CanGrow = False
        Me.KingakuB1.Height = 0.188!
        Me.KingakuB1.Left = 2.076!
        Me.KingakuB1.MultiLine = False
        Me.KingakuB1.Name = "KingakuB1"
        Me.KingakuB1.OutputFormat = resources.GetString("KingakuB1.OutputFormat")
        Me.KingakuB1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB1.Text = "567,890,123"
        Me.KingakuB1.Top = 1.971!
        Me.KingakuB1.Width = 0.721!
        '
        'KingakuC1
        '
        Me.KingakuC1.CanGrow = False
        Me.KingakuC1.Height = 0.188!
        Me.KingakuC1.Left = 2.787!
        Me.KingakuC1.MultiLine = False
        Me.KingakuC1.Name = "KingakuC1"
        Me.KingakuC1.OutputFormat = resources.GetString("KingakuC1.OutputFormat")
        Me.KingakuC1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC1.Text = "567,890,123"
        Me.KingakuC1.Top = 1.971!
        Me.KingakuC1.Width = 0.721!
        '
        'KingakuD1
        '
        Me.KingakuD1.CanGrow = False
        Me.KingakuD1.Height = 0.188!
        Me.KingakuD1.Left = 3.498!
        Me.KingakuD1.MultiLine = False
        Me.KingakuD1.Name = "KingakuD1"
        Me.KingakuD1.OutputFormat = resources.GetString("KingakuD1.OutputFormat")
        Me.KingakuD1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD1.Text = "567,890,123"
        Me.KingakuD1.Top = 1.971!
        Me.KingakuD1.Width = 0.721!
        '
        'KingakuF1
        '
        Me.KingakuF1.CanGrow = False
        Me.KingakuF1.Height = 0.188!
        Me.KingakuF1.Left = 4.92!
        Me.KingakuF1.MultiLine = False
        Me.KingakuF1.Name = "KingakuF1"
        Me.KingakuF1.OutputFormat = resources.GetString("KingakuF1.OutputFormat")
        Me.KingakuF1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF1.Text = "567,890,123"
        Me.KingakuF1.Top = 1.971!
        Me.KingakuF1.Width = 0.721!
        '
        'KingakuG1
        '
        Me.KingakuG1.CanGrow = False
        Me.KingakuG1.Height = 0.188!
        Me.KingakuG1.Left = 5.63!
        Me.KingakuG1.MultiLine = False
        Me.KingakuG1.Name = "KingakuG1"
        Me.KingakuG1.OutputFormat = resources.GetString("KingakuG1.OutputFormat")
        Me.KingakuG1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG1.Text = "567,890,123"
        Me.KingakuG1.Top = 1.971!
        Me.KingakuG1.Width = 0.721!
        '
        'KingakuH1
        '
        Me.KingakuH1.CanGrow = False
        Me.KingakuH1.Height = 0.188!
        Me.KingakuH1.Left = 6.328!
        Me.KingakuH1.MultiLine = False
        Me.KingakuH1.Name = "KingakuH1"
        Me.KingakuH1.OutputFormat = resources.GetString("KingakuH1.OutputFormat")
        Me.KingakuH1.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH1.Text = "567,890,120"
        Me.KingakuH1.Top = 1.971!
        Me.KingakuH1.Width = 0.721!
        '
        'KingakuA2
        '
        Me.KingakuA2.CanGrow = False
        Me.KingakuA2.Height = 0.188!
        Me.KingakuA2.Left = 1.36!
        Me.KingakuA2.MultiLine = False
        Me.KingakuA2.Name = "KingakuA2"
        Me.KingakuA2.OutputFormat = resources.GetString("KingakuA2.OutputFormat")
        Me.KingakuA2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA2.Text = "567,890,123"
        Me.KingakuA2.Top = 2.441!
        Me.KingakuA2.Width = 0.721!
        '
        'KingakuB2
        '
        Me.KingakuB2.CanGrow = False
        Me.KingakuB2.Height = 0.188!
        Me.KingakuB2.Left = 2.076!
        Me.KingakuB2.MultiLine = False
        Me.KingakuB2.Name = "KingakuB2"
        Me.KingakuB2.OutputFormat = resources.GetString("KingakuB2.OutputFormat")
        Me.KingakuB2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB2.Text = "567,890,123"
        Me.KingakuB2.Top = 2.441!
        Me.KingakuB2.Width = 0.721!
        '
        'KingakuC2
        '
        Me.KingakuC2.CanGrow = False
        Me.KingakuC2.Height = 0.188!
        Me.KingakuC2.Left = 2.787!
        Me.KingakuC2.MultiLine = False
        Me.KingakuC2.Name = "KingakuC2"
        Me.KingakuC2.OutputFormat = resources.GetString("KingakuC2.OutputFormat")
        Me.KingakuC2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC2.Text = "567,890,123"
        Me.KingakuC2.Top = 2.441!
        Me.KingakuC2.Width = 0.721!
        '
        'KingakuD2
        '
        Me.KingakuD2.CanGrow = False
        Me.KingakuD2.Height = 0.188!
        Me.KingakuD2.Left = 3.498!
        Me.KingakuD2.MultiLine = False
        Me.KingakuD2.Name = "KingakuD2"
        Me.KingakuD2.OutputFormat = resources.GetString("KingakuD2.OutputFormat")
        Me.KingakuD2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD2.Text = "567,890,123"
        Me.KingakuD2.Top = 2.441!
        Me.KingakuD2.Width = 0.721!
        '
        'KingakuE2
        '
        Me.KingakuE2.CanGrow = False
        Me.KingakuE2.Height = 0.188!
        Me.KingakuE2.Left = 4.209!
        Me.KingakuE2.MultiLine = False
        Me.KingakuE2.Name = "KingakuE2"
        Me.KingakuE2.OutputFormat = resources.GetString("KingakuE2.OutputFormat")
        Me.KingakuE2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE2.Text = "567,890,123"
        Me.KingakuE2.Top = 2.441!
        Me.KingakuE2.Width = 0.721!
        '
        'KingakuF2
        '
        Me.KingakuF2.CanGrow = False
        Me.KingakuF2.Height = 0.188!
        Me.KingakuF2.Left = 4.92!
        Me.KingakuF2.MultiLine = False
        Me.KingakuF2.Name = "KingakuF2"
        Me.KingakuF2.OutputFormat = resources.GetString("KingakuF2.OutputFormat")
        Me.KingakuF2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF2.Text = "567,890,123"
        Me.KingakuF2.Top = 2.441!
        Me.KingakuF2.Width = 0.721!
        '
        'KingakuG2
        '
        Me.KingakuG2.CanGrow = False
        Me.KingakuG2.Height = 0.188!
        Me.KingakuG2.Left = 5.63!
        Me.KingakuG2.MultiLine = False
        Me.KingakuG2.Name = "KingakuG2"
        Me.KingakuG2.OutputFormat = resources.GetString("KingakuG2.OutputFormat")
        Me.KingakuG2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG2.Text = "567,890,123"
        Me.KingakuG2.Top = 2.441!
        Me.KingakuG2.Width = 0.721!
        '
        'KingakuH2
        '
        Me.KingakuH2.CanGrow = False
        Me.KingakuH2.Height = 0.188!
        Me.KingakuH2.Left = 6.328!
        Me.KingakuH2.MultiLine = False
        Me.KingakuH2.Name = "KingakuH2"
        Me.KingakuH2.OutputFormat = resources.GetString("KingakuH2.OutputFormat")
        Me.KingakuH2.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH2.Text = "567,890,123"
        Me.KingakuH2.Top = 2.441!
        Me.KingakuH2.Width = 0.721!
        '
        'KingakuA3
        '
        Me.KingakuA3.CanGrow = False
        Me.KingakuA3.Height = 0.188!
        Me.KingakuA3.Left = 1.36!
        Me.KingakuA3.MultiLine = False
        Me.KingakuA3.Name = "KingakuA3"
        Me.KingakuA3.OutputFormat = resources.GetString("KingakuA3.OutputFormat")
        Me.KingakuA3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA3.Text = "567,890,123"
        Me.KingakuA3.Top = 2.911!
        Me.KingakuA3.Width = 0.721!
        '
        'KingakuB3
        '
        Me.KingakuB3.CanGrow = False
        Me.KingakuB3.Height = 0.188!
        Me.KingakuB3.Left = 2.076!
        Me.KingakuB3.MultiLine = False
        Me.KingakuB3.Name = "KingakuB3"
        Me.KingakuB3.OutputFormat = resources.GetString("KingakuB3.OutputFormat")
        Me.KingakuB3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB3.Text = "567,890,123"
        Me.KingakuB3.Top = 2.911!
        Me.KingakuB3.Width = 0.721!
        '
        'KingakuC3
        '
        Me.KingakuC3.CanGrow = False
        Me.KingakuC3.Height = 0.188!
        Me.KingakuC3.Left = 2.787!
        Me.KingakuC3.MultiLine = False
        Me.KingakuC3.Name = "KingakuC3"
        Me.KingakuC3.OutputFormat = resources.GetString("KingakuC3.OutputFormat")
        Me.KingakuC3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC3.Text = "567,890,123"
        Me.KingakuC3.Top = 2.911!
        Me.KingakuC3.Width = 0.721!
        '
        'KingakuD3
        '
        Me.KingakuD3.CanGrow = False
        Me.KingakuD3.Height = 0.188!
        Me.KingakuD3.Left = 3.498!
        Me.KingakuD3.MultiLine = False
        Me.KingakuD3.Name = "KingakuD3"
        Me.KingakuD3.OutputFormat = resources.GetString("KingakuD3.OutputFormat")
        Me.KingakuD3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD3.Text = "567,890,123"
        Me.KingakuD3.Top = 2.911!
        Me.KingakuD3.Width = 0.721!
        '
        'KingakuE3
        '
        Me.KingakuE3.CanGrow = False
        Me.KingakuE3.Height = 0.188!
        Me.KingakuE3.Left = 4.209!
        Me.KingakuE3.MultiLine = False
        Me.KingakuE3.Name = "KingakuE3"
        Me.KingakuE3.OutputFormat = resources.GetString("KingakuE3.OutputFormat")
        Me.KingakuE3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE3.Text = "567,890,123"
        Me.KingakuE3.Top = 2.911!
        Me.KingakuE3.Width = 0.721!
        '
        'KingakuF3
        '
        Me.KingakuF3.CanGrow = False
        Me.KingakuF3.Height = 0.188!
        Me.KingakuF3.Left = 4.92!
        Me.KingakuF3.MultiLine = False
        Me.KingakuF3.Name = "KingakuF3"
        Me.KingakuF3.OutputFormat = resources.GetString("KingakuF3.OutputFormat")
        Me.KingakuF3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF3.Text = "567,890,123"
        Me.KingakuF3.Top = 2.911!
        Me.KingakuF3.Width = 0.721!
        '
        'KingakuG3
        '
        Me.KingakuG3.CanGrow = False
        Me.KingakuG3.Height = 0.188!
        Me.KingakuG3.Left = 5.63!
        Me.KingakuG3.MultiLine = False
        Me.KingakuG3.Name = "KingakuG3"
        Me.KingakuG3.OutputFormat = resources.GetString("KingakuG3.OutputFormat")
        Me.KingakuG3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG3.Text = "567,890,123"
        Me.KingakuG3.Top = 2.911!
        Me.KingakuG3.Width = 0.721!
        '
        'KingakuH3
        '
        Me.KingakuH3.CanGrow = False
        Me.KingakuH3.Height = 0.188!
        Me.KingakuH3.Left = 6.328!
        Me.KingakuH3.MultiLine = False
        Me.KingakuH3.Name = "KingakuH3"
        Me.KingakuH3.OutputFormat = resources.GetString("KingakuH3.OutputFormat")
        Me.KingakuH3.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH3.Text = "567,890,123"
        Me.KingakuH3.Top = 2.911!
        Me.KingakuH3.Width = 0.721!
        '
        'KingakuA4
        '
        Me.KingakuA4.CanGrow = False
        Me.KingakuA4.Height = 0.188!
        Me.KingakuA4.Left = 1.36!
        Me.KingakuA4.MultiLine = False
        Me.KingakuA4.Name = "KingakuA4"
        Me.KingakuA4.OutputFormat = resources.GetString("KingakuA4.OutputFormat")
        Me.KingakuA4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA4.Text = "567,890,123"
        Me.KingakuA4.Top = 3.381!
        Me.KingakuA4.Width = 0.721!
        '
        'KingakuB4
        '
        Me.KingakuB4.CanGrow = False
        Me.KingakuB4.Height = 0.188!
        Me.KingakuB4.Left = 2.076!
        Me.KingakuB4.MultiLine = False
        Me.KingakuB4.Name = "KingakuB4"
        Me.KingakuB4.OutputFormat = resources.GetString("KingakuB4.OutputFormat")
        Me.KingakuB4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB4.Text = "567,890,123"
        Me.KingakuB4.Top = 3.381!
        Me.KingakuB4.Width = 0.721!
        '
        'KingakuC4
        '
        Me.KingakuC4.CanGrow = False
        Me.KingakuC4.Height = 0.188!
        Me.KingakuC4.Left = 2.787!
        Me.KingakuC4.MultiLine = False
        Me.KingakuC4.Name = "KingakuC4"
        Me.KingakuC4.OutputFormat = resources.GetString("KingakuC4.OutputFormat")
        Me.KingakuC4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC4.Text = "567,890,123"
        Me.KingakuC4.Top = 3.381!
        Me.KingakuC4.Width = 0.721!
        '
        'KingakuD4
        '
        Me.KingakuD4.CanGrow = False
        Me.KingakuD4.Height = 0.188!
        Me.KingakuD4.Left = 3.498!
        Me.KingakuD4.MultiLine = False
        Me.KingakuD4.Name = "KingakuD4"
        Me.KingakuD4.OutputFormat = resources.GetString("KingakuD4.OutputFormat")
        Me.KingakuD4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD4.Text = "567,890,123"
        Me.KingakuD4.Top = 3.381!
        Me.KingakuD4.Width = 0.721!
        '
        'KingakuE4
        '
        Me.KingakuE4.CanGrow = False
        Me.KingakuE4.Height = 0.188!
        Me.KingakuE4.Left = 4.209!
        Me.KingakuE4.MultiLine = False
        Me.KingakuE4.Name = "KingakuE4"
        Me.KingakuE4.OutputFormat = resources.GetString("KingakuE4.OutputFormat")
        Me.KingakuE4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE4.Text = "567,890,123"
        Me.KingakuE4.Top = 3.381!
        Me.KingakuE4.Width = 0.721!
        '
        'KingakuF4
        '
        Me.KingakuF4.CanGrow = False
        Me.KingakuF4.Height = 0.188!
        Me.KingakuF4.Left = 4.92!
        Me.KingakuF4.MultiLine = False
        Me.KingakuF4.Name = "KingakuF4"
        Me.KingakuF4.OutputFormat = resources.GetString("KingakuF4.OutputFormat")
        Me.KingakuF4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF4.Text = "567,890,123"
        Me.KingakuF4.Top = 3.381!
        Me.KingakuF4.Width = 0.721!
        '
        'KingakuG4
        '
        Me.KingakuG4.CanGrow = False
        Me.KingakuG4.Height = 0.188!
        Me.KingakuG4.Left = 5.63!
        Me.KingakuG4.MultiLine = False
        Me.KingakuG4.Name = "KingakuG4"
        Me.KingakuG4.OutputFormat = resources.GetString("KingakuG4.OutputFormat")
        Me.KingakuG4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG4.Text = "567,890,123"
        Me.KingakuG4.Top = 3.381!
        Me.KingakuG4.Width = 0.721!
        '
        'KingakuH4
        '
        Me.KingakuH4.CanGrow = False
        Me.KingakuH4.Height = 0.188!
        Me.KingakuH4.Left = 6.328!
        Me.KingakuH4.MultiLine = False
        Me.KingakuH4.Name = "KingakuH4"
        Me.KingakuH4.OutputFormat = resources.GetString("KingakuH4.OutputFormat")
        Me.KingakuH4.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH4.Text = "567,890,123"
        Me.KingakuH4.Top = 3.381!
        Me.KingakuH4.Width = 0.721!
        '
        'KingakuA5
        '
        Me.KingakuA5.CanGrow = False
        Me.KingakuA5.Height = 0.188!
        Me.KingakuA5.Left = 1.36!
        Me.KingakuA5.MultiLine = False
        Me.KingakuA5.Name = "KingakuA5"
        Me.KingakuA5.OutputFormat = resources.GetString("KingakuA5.OutputFormat")
        Me.KingakuA5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA5.Text = "567,890,123"
        Me.KingakuA5.Top = 3.851!
        Me.KingakuA5.Width = 0.721!
        '
        'KingakuB5
        '
        Me.KingakuB5.CanGrow = False
        Me.KingakuB5.Height = 0.188!
        Me.KingakuB5.Left = 2.076!
        Me.KingakuB5.MultiLine = False
        Me.KingakuB5.Name = "KingakuB5"
        Me.KingakuB5.OutputFormat = resources.GetString("KingakuB5.OutputFormat")
        Me.KingakuB5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB5.Text = "567,890,123"
        Me.KingakuB5.Top = 3.851!
        Me.KingakuB5.Width = 0.721!
        '
        'KingakuC5
        '
        Me.KingakuC5.CanGrow = False
        Me.KingakuC5.Height = 0.188!
        Me.KingakuC5.Left = 2.787!
        Me.KingakuC5.MultiLine = False
        Me.KingakuC5.Name = "KingakuC5"
        Me.KingakuC5.OutputFormat = resources.GetString("KingakuC5.OutputFormat")
        Me.KingakuC5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC5.Text = "567,890,123"
        Me.KingakuC5.Top = 3.851!
        Me.KingakuC5.Width = 0.721!
        '
        'KingakuD5
        '
        Me.KingakuD5.CanGrow = False
        Me.KingakuD5.Height = 0.188!
        Me.KingakuD5.Left = 3.498!
        Me.KingakuD5.MultiLine = False
        Me.KingakuD5.Name = "KingakuD5"
        Me.KingakuD5.OutputFormat = resources.GetString("KingakuD5.OutputFormat")
        Me.KingakuD5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD5.Text = "567,890,123"
        Me.KingakuD5.Top = 3.851!
        Me.KingakuD5.Width = 0.721!
        '
        'KingakuE5
        '
        Me.KingakuE5.CanGrow = False
        Me.KingakuE5.Height = 0.188!
        Me.KingakuE5.Left = 4.209!
        Me.KingakuE5.MultiLine = False
        Me.KingakuE5.Name = "KingakuE5"
        Me.KingakuE5.OutputFormat = resources.GetString("KingakuE5.OutputFormat")
        Me.KingakuE5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE5.Text = "567,890,123"
        Me.KingakuE5.Top = 3.851!
        Me.KingakuE5.Width = 0.721!
        '
        'KingakuF5
        '
        Me.KingakuF5.CanGrow = False
        Me.KingakuF5.Height = 0.188!
        Me.KingakuF5.Left = 4.92!
        Me.KingakuF5.MultiLine = False
        Me.KingakuF5.Name = "KingakuF5"
        Me.KingakuF5.OutputFormat = resources.GetString("KingakuF5.OutputFormat")
        Me.KingakuF5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF5.Text = "567,890,123"
        Me.KingakuF5.Top = 3.851!
        Me.KingakuF5.Width = 0.721!
        '
        'KingakuG5
        '
        Me.KingakuG5.CanGrow = False
        Me.KingakuG5.Height = 0.188!
        Me.KingakuG5.Left = 5.63!
        Me.KingakuG5.MultiLine = False
        Me.KingakuG5.Name = "KingakuG5"
        Me.KingakuG5.OutputFormat = resources.GetString("KingakuG5.OutputFormat")
        Me.KingakuG5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG5.Text = "567,890,123"
        Me.KingakuG5.Top = 3.851!
        Me.KingakuG5.Width = 0.721!
        '
        'KingakuH5
        '
        Me.KingakuH5.CanGrow = False
        Me.KingakuH5.Height = 0.188!
        Me.KingakuH5.Left = 6.328!
        Me.KingakuH5.MultiLine = False
        Me.KingakuH5.Name = "KingakuH5"
        Me.KingakuH5.OutputFormat = resources.GetString("KingakuH5.OutputFormat")
        Me.KingakuH5.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH5.Text = "567,890,123"
        Me.KingakuH5.Top = 3.851!
        Me.KingakuH5.Width = 0.721!
        '
        'KingakuA6
        '
        Me.KingakuA6.CanGrow = False
        Me.KingakuA6.Height = 0.188!
        Me.KingakuA6.Left = 1.36!
        Me.KingakuA6.MultiLine = False
        Me.KingakuA6.Name = "KingakuA6"
        Me.KingakuA6.OutputFormat = resources.GetString("KingakuA6.OutputFormat")
        Me.KingakuA6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA6.Text = "567,890,123"
        Me.KingakuA6.Top = 4.321!
        Me.KingakuA6.Width = 0.721!
        '
        'KingakuB6
        '
        Me.KingakuB6.CanGrow = False
        Me.KingakuB6.Height = 0.188!
        Me.KingakuB6.Left = 2.076!
        Me.KingakuB6.MultiLine = False
        Me.KingakuB6.Name = "KingakuB6"
        Me.KingakuB6.OutputFormat = resources.GetString("KingakuB6.OutputFormat")
        Me.KingakuB6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB6.Text = "567,890,123"
        Me.KingakuB6.Top = 4.321!
        Me.KingakuB6.Width = 0.721!
        '
        'KingakuC6
        '
        Me.KingakuC6.CanGrow = False
        Me.KingakuC6.Height = 0.188!
        Me.KingakuC6.Left = 2.787!
        Me.KingakuC6.MultiLine = False
        Me.KingakuC6.Name = "KingakuC6"
        Me.KingakuC6.OutputFormat = resources.GetString("KingakuC6.OutputFormat")
        Me.KingakuC6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC6.Text = "567,890,123"
        Me.KingakuC6.Top = 4.321!
        Me.KingakuC6.Width = 0.721!
        '
        'KingakuD6
        '
        Me.KingakuD6.CanGrow = False
        Me.KingakuD6.Height = 0.188!
        Me.KingakuD6.Left = 3.498!
        Me.KingakuD6.MultiLine = False
        Me.KingakuD6.Name = "KingakuD6"
        Me.KingakuD6.OutputFormat = resources.GetString("KingakuD6.OutputFormat")
        Me.KingakuD6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD6.Text = "567,890,123"
        Me.KingakuD6.Top = 4.321!
        Me.KingakuD6.Width = 0.721!
        '
        'KingakuE6
        '
        Me.KingakuE6.CanGrow = False
        Me.KingakuE6.Height = 0.188!
        Me.KingakuE6.Left = 4.209!
        Me.KingakuE6.MultiLine = False
        Me.KingakuE6.Name = "KingakuE6"
        Me.KingakuE6.OutputFormat = resources.GetString("KingakuE6.OutputFormat")
        Me.KingakuE6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE6.Text = "567,890,123"
        Me.KingakuE6.Top = 4.321!
        Me.KingakuE6.Width = 0.721!
        '
        'KingakuF6
        '
        Me.KingakuF6.CanGrow = False
        Me.KingakuF6.Height = 0.188!
        Me.KingakuF6.Left = 4.92!
        Me.KingakuF6.MultiLine = False
        Me.KingakuF6.Name = "KingakuF6"
        Me.KingakuF6.OutputFormat = resources.GetString("KingakuF6.OutputFormat")
        Me.KingakuF6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF6.Text = "567,890,123"
        Me.KingakuF6.Top = 4.321!
        Me.KingakuF6.Width = 0.721!
        '
        'KingakuG6
        '
        Me.KingakuG6.CanGrow = False
        Me.KingakuG6.Height = 0.188!
        Me.KingakuG6.Left = 5.63!
        Me.KingakuG6.MultiLine = False
        Me.KingakuG6.Name = "KingakuG6"
        Me.KingakuG6.OutputFormat = resources.GetString("KingakuG6.OutputFormat")
        Me.KingakuG6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG6.Text = "567,890,123"
        Me.KingakuG6.Top = 4.321!
        Me.KingakuG6.Width = 0.721!
        '
        'KingakuH6
        '
        Me.KingakuH6.CanGrow = False
        Me.KingakuH6.Height = 0.188!
        Me.KingakuH6.Left = 6.328!
        Me.KingakuH6.MultiLine = False
        Me.KingakuH6.Name = "KingakuH6"
        Me.KingakuH6.OutputFormat = resources.GetString("KingakuH6.OutputFormat")
        Me.KingakuH6.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH6.Text = "567,890,123"
        Me.KingakuH6.Top = 4.321!
        Me.KingakuH6.Width = 0.721!
        '
        'KingakuA7
        '
        Me.KingakuA7.CanGrow = False
        Me.KingakuA7.Height = 0.188!
        Me.KingakuA7.Left = 1.36!
        Me.KingakuA7.MultiLine = False
        Me.KingakuA7.Name = "KingakuA7"
        Me.KingakuA7.OutputFormat = resources.GetString("KingakuA7.OutputFormat")
        Me.KingakuA7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA7.Text = "567,890,123"
        Me.KingakuA7.Top = 4.791!
        Me.KingakuA7.Width = 0.721!
        '
        'KingakuB7
        '
        Me.KingakuB7.CanGrow = False
        Me.KingakuB7.Height = 0.188!
        Me.KingakuB7.Left = 2.076!
        Me.KingakuB7.MultiLine = False
        Me.KingakuB7.Name = "KingakuB7"
        Me.KingakuB7.OutputFormat = resources.GetString("KingakuB7.OutputFormat")
        Me.KingakuB7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB7.Text = "567,890,123"
        Me.KingakuB7.Top = 4.791!
        Me.KingakuB7.Width = 0.721!
        '
        'KingakuC7
        '
        Me.KingakuC7.CanGrow = False
        Me.KingakuC7.Height = 0.188!
        Me.KingakuC7.Left = 2.787!
        Me.KingakuC7.MultiLine = False
        Me.KingakuC7.Name = "KingakuC7"
        Me.KingakuC7.OutputFormat = resources.GetString("KingakuC7.OutputFormat")
        Me.KingakuC7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC7.Text = "567,890,123"
        Me.KingakuC7.Top = 4.791!
        Me.KingakuC7.Width = 0.721!
        '
        'KingakuD7
        '
        Me.KingakuD7.CanGrow = False
        Me.KingakuD7.Height = 0.188!
        Me.KingakuD7.Left = 3.498!
        Me.KingakuD7.MultiLine = False
        Me.KingakuD7.Name = "KingakuD7"
        Me.KingakuD7.OutputFormat = resources.GetString("KingakuD7.OutputFormat")
        Me.KingakuD7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD7.Text = "567,890,123"
        Me.KingakuD7.Top = 4.791!
        Me.KingakuD7.Width = 0.721!
        '
        'KingakuE7
        '
        Me.KingakuE7.CanGrow = False
        Me.KingakuE7.Height = 0.188!
        Me.KingakuE7.Left = 4.209!
        Me.KingakuE7.MultiLine = False
        Me.KingakuE7.Name = "KingakuE7"
        Me.KingakuE7.OutputFormat = resources.GetString("KingakuE7.OutputFormat")
        Me.KingakuE7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE7.Text = "567,890,123"
        Me.KingakuE7.Top = 4.791!
        Me.KingakuE7.Width = 0.721!
        '
        'KingakuF7
        '
        Me.KingakuF7.CanGrow = False
        Me.KingakuF7.Height = 0.188!
        Me.KingakuF7.Left = 4.92!
        Me.KingakuF7.MultiLine = False
        Me.KingakuF7.Name = "KingakuF7"
        Me.KingakuF7.OutputFormat = resources.GetString("KingakuF7.OutputFormat")
        Me.KingakuF7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF7.Text = "567,890,123"
        Me.KingakuF7.Top = 4.791!
        Me.KingakuF7.Width = 0.721!
        '
        'KingakuG7
        '
        Me.KingakuG7.CanGrow = False
        Me.KingakuG7.Height = 0.188!
        Me.KingakuG7.Left = 5.63!
        Me.KingakuG7.MultiLine = False
        Me.KingakuG7.Name = "KingakuG7"
        Me.KingakuG7.OutputFormat = resources.GetString("KingakuG7.OutputFormat")
        Me.KingakuG7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG7.Text = "567,890,123"
        Me.KingakuG7.Top = 4.791!
        Me.KingakuG7.Width = 0.721!
        '
        'KingakuH7
        '
        Me.KingakuH7.CanGrow = False
        Me.KingakuH7.Height = 0.188!
        Me.KingakuH7.Left = 6.328!
        Me.KingakuH7.MultiLine = False
        Me.KingakuH7.Name = "KingakuH7"
        Me.KingakuH7.OutputFormat = resources.GetString("KingakuH7.OutputFormat")
        Me.KingakuH7.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH7.Text = "567,890,123"
        Me.KingakuH7.Top = 4.791!
        Me.KingakuH7.Width = 0.721!
        '
        'KingakuA8
        '
        Me.KingakuA8.CanGrow = False
        Me.KingakuA8.Height = 0.188!
        Me.KingakuA8.Left = 1.36!
        Me.KingakuA8.MultiLine = False
        Me.KingakuA8.Name = "KingakuA8"
        Me.KingakuA8.OutputFormat = resources.GetString("KingakuA8.OutputFormat")
        Me.KingakuA8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA8.Text = "567,890,123"
        Me.KingakuA8.Top = 5.260999!
        Me.KingakuA8.Width = 0.721!
        '
        'KingakuB8
        '
        Me.KingakuB8.CanGrow = False
        Me.KingakuB8.Height = 0.188!
        Me.KingakuB8.Left = 2.076!
        Me.KingakuB8.MultiLine = False
        Me.KingakuB8.Name = "KingakuB8"
        Me.KingakuB8.OutputFormat = resources.GetString("KingakuB8.OutputFormat")
        Me.KingakuB8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB8.Text = "567,890,123"
        Me.KingakuB8.Top = 5.260999!
        Me.KingakuB8.Width = 0.721!
        '
        'KingakuC8
        '
        Me.KingakuC8.CanGrow = False
        Me.KingakuC8.Height = 0.188!
        Me.KingakuC8.Left = 2.787!
        Me.KingakuC8.MultiLine = False
        Me.KingakuC8.Name = "KingakuC8"
        Me.KingakuC8.OutputFormat = resources.GetString("KingakuC8.OutputFormat")
        Me.KingakuC8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC8.Text = "567,890,123"
        Me.KingakuC8.Top = 5.260999!
        Me.KingakuC8.Width = 0.721!
        '
        'KingakuD8
        '
        Me.KingakuD8.CanGrow = False
        Me.KingakuD8.Height = 0.188!
        Me.KingakuD8.Left = 3.498!
        Me.KingakuD8.MultiLine = False
        Me.KingakuD8.Name = "KingakuD8"
        Me.KingakuD8.OutputFormat = resources.GetString("KingakuD8.OutputFormat")
        Me.KingakuD8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD8.Text = "567,890,123"
        Me.KingakuD8.Top = 5.260999!
        Me.KingakuD8.Width = 0.721!
        '
        'KingakuE8
        '
        Me.KingakuE8.CanGrow = False
        Me.KingakuE8.Height = 0.188!
        Me.KingakuE8.Left = 4.209!
        Me.KingakuE8.MultiLine = False
        Me.KingakuE8.Name = "KingakuE8"
        Me.KingakuE8.OutputFormat = resources.GetString("KingakuE8.OutputFormat")
        Me.KingakuE8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE8.Text = "567,890,123"
        Me.KingakuE8.Top = 5.260999!
        Me.KingakuE8.Width = 0.721!
        '
        'KingakuF8
        '
        Me.KingakuF8.CanGrow = False
        Me.KingakuF8.Height = 0.188!
        Me.KingakuF8.Left = 4.92!
        Me.KingakuF8.MultiLine = False
        Me.KingakuF8.Name = "KingakuF8"
        Me.KingakuF8.OutputFormat = resources.GetString("KingakuF8.OutputFormat")
        Me.KingakuF8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF8.Text = "567,890,123"
        Me.KingakuF8.Top = 5.260999!
        Me.KingakuF8.Width = 0.721!
        '
        'KingakuG8
        '
        Me.KingakuG8.CanGrow = False
        Me.KingakuG8.Height = 0.188!
        Me.KingakuG8.Left = 5.63!
        Me.KingakuG8.MultiLine = False
        Me.KingakuG8.Name = "KingakuG8"
        Me.KingakuG8.OutputFormat = resources.GetString("KingakuG8.OutputFormat")
        Me.KingakuG8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG8.Text = "567,890,123"
        Me.KingakuG8.Top = 5.260999!
        Me.KingakuG8.Width = 0.721!
        '
        'KingakuH8
        '
        Me.KingakuH8.CanGrow = False
        Me.KingakuH8.Height = 0.188!
        Me.KingakuH8.Left = 6.328!
        Me.KingakuH8.MultiLine = False
        Me.KingakuH8.Name = "KingakuH8"
        Me.KingakuH8.OutputFormat = resources.GetString("KingakuH8.OutputFormat")
        Me.KingakuH8.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH8.Text = "567,890,123"
        Me.KingakuH8.Top = 5.260999!
        Me.KingakuH8.Width = 0.721!
        '
        'KingakuA9
        '
        Me.KingakuA9.CanGrow = False
        Me.KingakuA9.Height = 0.188!
        Me.KingakuA9.Left = 1.36!
        Me.KingakuA9.MultiLine = False
        Me.KingakuA9.Name = "KingakuA9"
        Me.KingakuA9.OutputFormat = resources.GetString("KingakuA9.OutputFormat")
        Me.KingakuA9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA9.Text = "567,890,123"
        Me.KingakuA9.Top = 5.731!
        Me.KingakuA9.Width = 0.721!
        '
        'KingakuB9
        '
        Me.KingakuB9.CanGrow = False
        Me.KingakuB9.Height = 0.188!
        Me.KingakuB9.Left = 2.076!
        Me.KingakuB9.MultiLine = False
        Me.KingakuB9.Name = "KingakuB9"
        Me.KingakuB9.OutputFormat = resources.GetString("KingakuB9.OutputFormat")
        Me.KingakuB9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB9.Text = "567,890,123"
        Me.KingakuB9.Top = 5.731!
        Me.KingakuB9.Width = 0.721!
        '
        'KingakuC9
        '
        Me.KingakuC9.CanGrow = False
        Me.KingakuC9.Height = 0.188!
        Me.KingakuC9.Left = 2.787!
        Me.KingakuC9.MultiLine = False
        Me.KingakuC9.Name = "KingakuC9"
        Me.KingakuC9.OutputFormat = resources.GetString("KingakuC9.OutputFormat")
        Me.KingakuC9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC9.Text = "567,890,123"
        Me.KingakuC9.Top = 5.731!
        Me.KingakuC9.Width = 0.721!
        '
        'KingakuD9
        '
        Me.KingakuD9.CanGrow = False
        Me.KingakuD9.Height = 0.188!
        Me.KingakuD9.Left = 3.498!
        Me.KingakuD9.MultiLine = False
        Me.KingakuD9.Name = "KingakuD9"
        Me.KingakuD9.OutputFormat = resources.GetString("KingakuD9.OutputFormat")
        Me.KingakuD9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD9.Text = "567,890,123"
        Me.KingakuD9.Top = 5.731!
        Me.KingakuD9.Width = 0.721!
        '
        'KingakuE9
        '
        Me.KingakuE9.CanGrow = False
        Me.KingakuE9.Height = 0.188!
        Me.KingakuE9.Left = 4.209!
        Me.KingakuE9.MultiLine = False
        Me.KingakuE9.Name = "KingakuE9"
        Me.KingakuE9.OutputFormat = resources.GetString("KingakuE9.OutputFormat")
        Me.KingakuE9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE9.Text = "567,890,123"
        Me.KingakuE9.Top = 5.731!
        Me.KingakuE9.Width = 0.721!
        '
        'KingakuF9
        '
        Me.KingakuF9.CanGrow = False
        Me.KingakuF9.Height = 0.188!
        Me.KingakuF9.Left = 4.92!
        Me.KingakuF9.MultiLine = False
        Me.KingakuF9.Name = "KingakuF9"
        Me.KingakuF9.OutputFormat = resources.GetString("KingakuF9.OutputFormat")
        Me.KingakuF9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF9.Text = "567,890,123"
        Me.KingakuF9.Top = 5.731!
        Me.KingakuF9.Width = 0.721!
        '
        'KingakuG9
        '
        Me.KingakuG9.CanGrow = False
        Me.KingakuG9.Height = 0.188!
        Me.KingakuG9.Left = 5.63!
        Me.KingakuG9.MultiLine = False
        Me.KingakuG9.Name = "KingakuG9"
        Me.KingakuG9.OutputFormat = resources.GetString("KingakuG9.OutputFormat")
        Me.KingakuG9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG9.Text = "567,890,123"
        Me.KingakuG9.Top = 5.731!
        Me.KingakuG9.Width = 0.721!
        '
        'KingakuH9
        '
        Me.KingakuH9.CanGrow = False
        Me.KingakuH9.Height = 0.188!
        Me.KingakuH9.Left = 6.328!
        Me.KingakuH9.MultiLine = False
        Me.KingakuH9.Name = "KingakuH9"
        Me.KingakuH9.OutputFormat = resources.GetString("KingakuH9.OutputFormat")
        Me.KingakuH9.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH9.Text = "567,890,123"
        Me.KingakuH9.Top = 5.731!
        Me.KingakuH9.Width = 0.721!
        '
        'KingakuA10
        '
        Me.KingakuA10.CanGrow = False
        Me.KingakuA10.Height = 0.171875!
        Me.KingakuA10.Left = 1.36!
        Me.KingakuA10.MultiLine = False
        Me.KingakuA10.Name = "KingakuA10"
        Me.KingakuA10.OutputFormat = resources.GetString("KingakuA10.OutputFormat")
        Me.KingakuA10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA10.Text = "567,890,123"
        Me.KingakuA10.Top = 6.209063!
        Me.KingakuA10.Width = 0.721!
        '
        'KingakuB10
        '
        Me.KingakuB10.CanGrow = False
        Me.KingakuB10.Height = 0.171875!
        Me.KingakuB10.Left = 2.076!
        Me.KingakuB10.MultiLine = False
        Me.KingakuB10.Name = "KingakuB10"
        Me.KingakuB10.OutputFormat = resources.GetString("KingakuB10.OutputFormat")
        Me.KingakuB10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB10.Text = "567,890,123"
        Me.KingakuB10.Top = 6.209063!
        Me.KingakuB10.Width = 0.721!
        '
        'KingakuC10
        '
        Me.KingakuC10.CanGrow = False
        Me.KingakuC10.Height = 0.171875!
        Me.KingakuC10.Left = 2.787!
        Me.KingakuC10.MultiLine = False
        Me.KingakuC10.Name = "KingakuC10"
        Me.KingakuC10.OutputFormat = resources.GetString("KingakuC10.OutputFormat")
        Me.KingakuC10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC10.Text = "567,890,123"
        Me.KingakuC10.Top = 6.209063!
        Me.KingakuC10.Width = 0.721!
        '
        'KingakuD10
        '
        Me.KingakuD10.CanGrow = False
        Me.KingakuD10.Height = 0.171875!
        Me.KingakuD10.Left = 3.498!
        Me.KingakuD10.MultiLine = False
        Me.KingakuD10.Name = "KingakuD10"
        Me.KingakuD10.OutputFormat = resources.GetString("KingakuD10.OutputFormat")
        Me.KingakuD10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD10.Text = "567,890,123"
        Me.KingakuD10.Top = 6.209063!
        Me.KingakuD10.Width = 0.721!
        '
        'KingakuE10
        '
        Me.KingakuE10.CanGrow = False
        Me.KingakuE10.Height = 0.171875!
        Me.KingakuE10.Left = 4.209!
        Me.KingakuE10.MultiLine = False
        Me.KingakuE10.Name = "KingakuE10"
        Me.KingakuE10.OutputFormat = resources.GetString("KingakuE10.OutputFormat")
        Me.KingakuE10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE10.Text = "567,890,123"
        Me.KingakuE10.Top = 6.209063!
        Me.KingakuE10.Width = 0.721!
        '
        'KingakuF10
        '
        Me.KingakuF10.CanGrow = False
        Me.KingakuF10.Height = 0.171875!
        Me.KingakuF10.Left = 4.92!
        Me.KingakuF10.MultiLine = False
        Me.KingakuF10.Name = "KingakuF10"
        Me.KingakuF10.OutputFormat = resources.GetString("KingakuF10.OutputFormat")
        Me.KingakuF10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF10.Text = "567,890,123"
        Me.KingakuF10.Top = 6.209063!
        Me.KingakuF10.Width = 0.721!
        '
        'KingakuG10
        '
        Me.KingakuG10.CanGrow = False
        Me.KingakuG10.Height = 0.171875!
        Me.KingakuG10.Left = 5.63!
        Me.KingakuG10.MultiLine = False
        Me.KingakuG10.Name = "KingakuG10"
        Me.KingakuG10.OutputFormat = resources.GetString("KingakuG10.OutputFormat")
        Me.KingakuG10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG10.Text = "567,890,123"
        Me.KingakuG10.Top = 6.209063!
        Me.KingakuG10.Width = 0.721!
        '
        'KingakuH10
        '
        Me.KingakuH10.CanGrow = False
        Me.KingakuH10.Height = 0.171875!
        Me.KingakuH10.Left = 6.328!
        Me.KingakuH10.MultiLine = False
        Me.KingakuH10.Name = "KingakuH10"
        Me.KingakuH10.OutputFormat = resources.GetString("KingakuH10.OutputFormat")
        Me.KingakuH10.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH10.Text = "567,890,123"
        Me.KingakuH10.Top = 6.209063!
        Me.KingakuH10.Width = 0.721!
        '
        'KingakuA11
        '
        Me.KingakuA11.CanGrow = False
        Me.KingakuA11.Height = 0.188!
        Me.KingakuA11.Left = 1.36!
        Me.KingakuA11.MultiLine = False
        Me.KingakuA11.Name = "KingakuA11"
        Me.KingakuA11.OutputFormat = resources.GetString("KingakuA11.OutputFormat")
        Me.KingakuA11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA11.Text = "567,890,123"
        Me.KingakuA11.Top = 6.679063!
        Me.KingakuA11.Width = 0.721!
        '
        'KingakuB11
        '
        Me.KingakuB11.CanGrow = False
        Me.KingakuB11.Height = 0.188!
        Me.KingakuB11.Left = 2.076!
        Me.KingakuB11.MultiLine = False
        Me.KingakuB11.Name = "KingakuB11"
        Me.KingakuB11.OutputFormat = resources.GetString("KingakuB11.OutputFormat")
        Me.KingakuB11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB11.Text = "567,890,123"
        Me.KingakuB11.Top = 6.679063!
        Me.KingakuB11.Width = 0.721!
        '
        'KingakuC11
        '
        Me.KingakuC11.CanGrow = False
        Me.KingakuC11.Height = 0.188!
        Me.KingakuC11.Left = 2.787!
        Me.KingakuC11.MultiLine = False
        Me.KingakuC11.Name = "KingakuC11"
        Me.KingakuC11.OutputFormat = resources.GetString("KingakuC11.OutputFormat")
        Me.KingakuC11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC11.Text = "567,890,123"
        Me.KingakuC11.Top = 6.679063!
        Me.KingakuC11.Width = 0.721!
        '
        'KingakuD11
        '
        Me.KingakuD11.CanGrow = False
        Me.KingakuD11.Height = 0.188!
        Me.KingakuD11.Left = 3.498!
        Me.KingakuD11.MultiLine = False
        Me.KingakuD11.Name = "KingakuD11"
        Me.KingakuD11.OutputFormat = resources.GetString("KingakuD11.OutputFormat")
        Me.KingakuD11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD11.Text = "567,890,123"
        Me.KingakuD11.Top = 6.679063!
        Me.KingakuD11.Width = 0.721!
        '
        'KingakuE11
        '
        Me.KingakuE11.CanGrow = False
        Me.KingakuE11.Height = 0.188!
        Me.KingakuE11.Left = 4.209!
        Me.KingakuE11.MultiLine = False
        Me.KingakuE11.Name = "KingakuE11"
        Me.KingakuE11.OutputFormat = resources.GetString("KingakuE11.OutputFormat")
        Me.KingakuE11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE11.Text = "567,890,123"
        Me.KingakuE11.Top = 6.679063!
        Me.KingakuE11.Width = 0.721!
        '
        'KingakuF11
        '
        Me.KingakuF11.CanGrow = False
        Me.KingakuF11.Height = 0.188!
        Me.KingakuF11.Left = 4.92!
        Me.KingakuF11.MultiLine = False
        Me.KingakuF11.Name = "KingakuF11"
        Me.KingakuF11.OutputFormat = resources.GetString("KingakuF11.OutputFormat")
        Me.KingakuF11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF11.Text = "567,890,123"
        Me.KingakuF11.Top = 6.679063!
        Me.KingakuF11.Width = 0.721!
        '
        'KingakuG11
        '
        Me.KingakuG11.CanGrow = False
        Me.KingakuG11.Height = 0.188!
        Me.KingakuG11.Left = 5.63!
        Me.KingakuG11.MultiLine = False
        Me.KingakuG11.Name = "KingakuG11"
        Me.KingakuG11.OutputFormat = resources.GetString("KingakuG11.OutputFormat")
        Me.KingakuG11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG11.Text = "567,890,123"
        Me.KingakuG11.Top = 6.679063!
        Me.KingakuG11.Width = 0.721!
        '
        'KingakuH11
        '
        Me.KingakuH11.CanGrow = False
        Me.KingakuH11.Height = 0.188!
        Me.KingakuH11.Left = 6.328!
        Me.KingakuH11.MultiLine = False
        Me.KingakuH11.Name = "KingakuH11"
        Me.KingakuH11.OutputFormat = resources.GetString("KingakuH11.OutputFormat")
        Me.KingakuH11.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH11.Text = "567,890,123"
        Me.KingakuH11.Top = 6.679063!
        Me.KingakuH11.Width = 0.721!
        '
        'KingakuA12
        '
        Me.KingakuA12.CanGrow = False
        Me.KingakuA12.Height = 0.188!
        Me.KingakuA12.Left = 1.36!
        Me.KingakuA12.MultiLine = False
        Me.KingakuA12.Name = "KingakuA12"
        Me.KingakuA12.OutputFormat = resources.GetString("KingakuA12.OutputFormat")
        Me.KingakuA12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA12.Text = "567,890,123"
        Me.KingakuA12.Top = 7.172!
        Me.KingakuA12.Width = 0.721!
        '
        'KingakuB12
        '
        Me.KingakuB12.CanGrow = False
        Me.KingakuB12.Height = 0.188!
        Me.KingakuB12.Left = 2.076!
        Me.KingakuB12.MultiLine = False
        Me.KingakuB12.Name = "KingakuB12"
        Me.KingakuB12.OutputFormat = resources.GetString("KingakuB12.OutputFormat")
        Me.KingakuB12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB12.Text = "567,890,123"
        Me.KingakuB12.Top = 7.172!
        Me.KingakuB12.Width = 0.721!
        '
        'KingakuC12
        '
        Me.KingakuC12.CanGrow = False
        Me.KingakuC12.Height = 0.188!
        Me.KingakuC12.Left = 2.787!
        Me.KingakuC12.MultiLine = False
        Me.KingakuC12.Name = "KingakuC12"
        Me.KingakuC12.OutputFormat = resources.GetString("KingakuC12.OutputFormat")
        Me.KingakuC12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC12.Text = "567,890,123"
        Me.KingakuC12.Top = 7.172!
        Me.KingakuC12.Width = 0.721!
        '
        'KingakuD12
        '
        Me.KingakuD12.CanGrow = False
        Me.KingakuD12.Height = 0.188!
        Me.KingakuD12.Left = 3.498!
        Me.KingakuD12.MultiLine = False
        Me.KingakuD12.Name = "KingakuD12"
        Me.KingakuD12.OutputFormat = resources.GetString("KingakuD12.OutputFormat")
        Me.KingakuD12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD12.Text = "567,890,123"
        Me.KingakuD12.Top = 7.172!
        Me.KingakuD12.Width = 0.721!
        '
        'KingakuE12
        '
        Me.KingakuE12.CanGrow = False
        Me.KingakuE12.Height = 0.188!
        Me.KingakuE12.Left = 4.209!
        Me.KingakuE12.MultiLine = False
        Me.KingakuE12.Name = "KingakuE12"
        Me.KingakuE12.OutputFormat = resources.GetString("KingakuE12.OutputFormat")
        Me.KingakuE12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE12.Text = "567,890,123"
        Me.KingakuE12.Top = 7.172!
        Me.KingakuE12.Width = 0.721!
        '
        'KingakuF12
        '
        Me.KingakuF12.CanGrow = False
        Me.KingakuF12.Height = 0.188!
        Me.KingakuF12.Left = 4.92!
        Me.KingakuF12.MultiLine = False
        Me.KingakuF12.Name = "KingakuF12"
        Me.KingakuF12.OutputFormat = resources.GetString("KingakuF12.OutputFormat")
        Me.KingakuF12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF12.Text = "567,890,123"
        Me.KingakuF12.Top = 7.172!
        Me.KingakuF12.Width = 0.721!
        '
        'KingakuG12
        '
        Me.KingakuG12.CanGrow = False
        Me.KingakuG12.Height = 0.188!
        Me.KingakuG12.Left = 5.63!
        Me.KingakuG12.MultiLine = False
        Me.KingakuG12.Name = "KingakuG12"
        Me.KingakuG12.OutputFormat = resources.GetString("KingakuG12.OutputFormat")
        Me.KingakuG12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG12.Text = "567,890,123"
        Me.KingakuG12.Top = 7.172!
        Me.KingakuG12.Width = 0.721!
        '
        'KingakuH12
        '
        Me.KingakuH12.CanGrow = False
        Me.KingakuH12.Height = 0.188!
        Me.KingakuH12.Left = 6.328!
        Me.KingakuH12.MultiLine = False
        Me.KingakuH12.Name = "KingakuH12"
        Me.KingakuH12.OutputFormat = resources.GetString("KingakuH12.OutputFormat")
        Me.KingakuH12.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH12.Text = "567,890,123"
        Me.KingakuH12.Top = 7.172!
        Me.KingakuH12.Width = 0.721!
        '
        'KingakuA13
        '
        Me.KingakuA13.CanGrow = False
        Me.KingakuA13.Height = 0.188!
        Me.KingakuA13.Left = 1.36!
        Me.KingakuA13.MultiLine = False
        Me.KingakuA13.Name = "KingakuA13"
        Me.KingakuA13.OutputFormat = resources.GetString("KingakuA13.OutputFormat")
        Me.KingakuA13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA13.Text = "567,890,123"
        Me.KingakuA13.Top = 7.625!
        Me.KingakuA13.Width = 0.721!
        '
        'KingakuB13
        '
        Me.KingakuB13.CanGrow = False
        Me.KingakuB13.Height = 0.188!
        Me.KingakuB13.Left = 2.076!
        Me.KingakuB13.MultiLine = False
        Me.KingakuB13.Name = "KingakuB13"
        Me.KingakuB13.OutputFormat = resources.GetString("KingakuB13.OutputFormat")
        Me.KingakuB13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB13.Text = "567,890,123"
        Me.KingakuB13.Top = 7.625!
        Me.KingakuB13.Width = 0.721!
        '
        'KingakuC13
        '
        Me.KingakuC13.CanGrow = False
        Me.KingakuC13.Height = 0.188!
        Me.KingakuC13.Left = 2.787!
        Me.KingakuC13.MultiLine = False
        Me.KingakuC13.Name = "KingakuC13"
        Me.KingakuC13.OutputFormat = resources.GetString("KingakuC13.OutputFormat")
        Me.KingakuC13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC13.Text = "567,890,123"
        Me.KingakuC13.Top = 7.625!
        Me.KingakuC13.Width = 0.721!
        '
        'KingakuD13
        '
        Me.KingakuD13.CanGrow = False
        Me.KingakuD13.Height = 0.188!
        Me.KingakuD13.Left = 3.498!
        Me.KingakuD13.MultiLine = False
        Me.KingakuD13.Name = "KingakuD13"
        Me.KingakuD13.OutputFormat = resources.GetString("KingakuD13.OutputFormat")
        Me.KingakuD13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD13.Text = "567,890,123"
        Me.KingakuD13.Top = 7.625!
        Me.KingakuD13.Width = 0.721!
        '
        'KingakuE13
        '
        Me.KingakuE13.CanGrow = False
        Me.KingakuE13.Height = 0.188!
        Me.KingakuE13.Left = 4.209!
        Me.KingakuE13.MultiLine = False
        Me.KingakuE13.Name = "KingakuE13"
        Me.KingakuE13.OutputFormat = resources.GetString("KingakuE13.OutputFormat")
        Me.KingakuE13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE13.Text = "567,890,123"
        Me.KingakuE13.Top = 7.625!
        Me.KingakuE13.Width = 0.721!
        '
        'KingakuF13
        '
        Me.KingakuF13.CanGrow = False
        Me.KingakuF13.Height = 0.188!
        Me.KingakuF13.Left = 4.92!
        Me.KingakuF13.MultiLine = False
        Me.KingakuF13.Name = "KingakuF13"
        Me.KingakuF13.OutputFormat = resources.GetString("KingakuF13.OutputFormat")
        Me.KingakuF13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF13.Text = "567,890,123"
        Me.KingakuF13.Top = 7.625!
        Me.KingakuF13.Width = 0.721!
        '
        'KingakuG13
        '
        Me.KingakuG13.CanGrow = False
        Me.KingakuG13.Height = 0.188!
        Me.KingakuG13.Left = 5.63!
        Me.KingakuG13.MultiLine = False
        Me.KingakuG13.Name = "KingakuG13"
        Me.KingakuG13.OutputFormat = resources.GetString("KingakuG13.OutputFormat")
        Me.KingakuG13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG13.Text = "567,890,123"
        Me.KingakuG13.Top = 7.625!
        Me.KingakuG13.Width = 0.721!
        '
        'KingakuH13
        '
        Me.KingakuH13.CanGrow = False
        Me.KingakuH13.Height = 0.188!
        Me.KingakuH13.Left = 6.328!
        Me.KingakuH13.MultiLine = False
        Me.KingakuH13.Name = "KingakuH13"
        Me.KingakuH13.OutputFormat = resources.GetString("KingakuH13.OutputFormat")
        Me.KingakuH13.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH13.Text = "567,890,123"
        Me.KingakuH13.Top = 7.625!
        Me.KingakuH13.Width = 0.721!
        '
        'KingakuA14
        '
        Me.KingakuA14.CanGrow = False
        Me.KingakuA14.Height = 0.188!
        Me.KingakuA14.Left = 1.36!
        Me.KingakuA14.MultiLine = False
        Me.KingakuA14.Name = "KingakuA14"
        Me.KingakuA14.OutputFormat = resources.GetString("KingakuA14.OutputFormat")
        Me.KingakuA14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA14.Text = "567,890,123"
        Me.KingakuA14.Top = 8.1!
        Me.KingakuA14.Width = 0.721!
        '
        'KingakuB14
        '
        Me.KingakuB14.CanGrow = False
        Me.KingakuB14.Height = 0.188!
        Me.KingakuB14.Left = 2.076!
        Me.KingakuB14.MultiLine = False
        Me.KingakuB14.Name = "KingakuB14"
        Me.KingakuB14.OutputFormat = resources.GetString("KingakuB14.OutputFormat")
        Me.KingakuB14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB14.Text = "567,890,123"
        Me.KingakuB14.Top = 8.1!
        Me.KingakuB14.Width = 0.721!
        '
        'KingakuC14
        '
        Me.KingakuC14.CanGrow = False
        Me.KingakuC14.Height = 0.188!
        Me.KingakuC14.Left = 2.787!
        Me.KingakuC14.MultiLine = False
        Me.KingakuC14.Name = "KingakuC14"
        Me.KingakuC14.OutputFormat = resources.GetString("KingakuC14.OutputFormat")
        Me.KingakuC14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC14.Text = "567,890,123"
        Me.KingakuC14.Top = 8.1!
        Me.KingakuC14.Width = 0.721!
        '
        'KingakuD14
        '
        Me.KingakuD14.CanGrow = False
        Me.KingakuD14.Height = 0.188!
        Me.KingakuD14.Left = 3.498!
        Me.KingakuD14.MultiLine = False
        Me.KingakuD14.Name = "KingakuD14"
        Me.KingakuD14.OutputFormat = resources.GetString("KingakuD14.OutputFormat")
        Me.KingakuD14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD14.Text = "567,890,123"
        Me.KingakuD14.Top = 8.1!
        Me.KingakuD14.Width = 0.721!
        '
        'KingakuE14
        '
        Me.KingakuE14.CanGrow = False
        Me.KingakuE14.Height = 0.188!
        Me.KingakuE14.Left = 4.209!
        Me.KingakuE14.MultiLine = False
        Me.KingakuE14.Name = "KingakuE14"
        Me.KingakuE14.OutputFormat = resources.GetString("KingakuE14.OutputFormat")
        Me.KingakuE14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE14.Text = "567,890,123"
        Me.KingakuE14.Top = 8.1!
        Me.KingakuE14.Width = 0.721!
        '
        'KingakuF14
        '
        Me.KingakuF14.CanGrow = False
        Me.KingakuF14.Height = 0.188!
        Me.KingakuF14.Left = 4.92!
        Me.KingakuF14.MultiLine = False
        Me.KingakuF14.Name = "KingakuF14"
        Me.KingakuF14.OutputFormat = resources.GetString("KingakuF14.OutputFormat")
        Me.KingakuF14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF14.Text = "567,890,123"
        Me.KingakuF14.Top = 8.1!
        Me.KingakuF14.Width = 0.721!
        '
        'KingakuG14
        '
        Me.KingakuG14.CanGrow = False
        Me.KingakuG14.Height = 0.188!
        Me.KingakuG14.Left = 5.63!
        Me.KingakuG14.MultiLine = False
        Me.KingakuG14.Name = "KingakuG14"
        Me.KingakuG14.OutputFormat = resources.GetString("KingakuG14.OutputFormat")
        Me.KingakuG14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG14.Text = "567,890,123"
        Me.KingakuG14.Top = 8.1!
        Me.KingakuG14.Width = 0.721!
        '
        'KingakuH14
        '
        Me.KingakuH14.CanGrow = False
        Me.KingakuH14.Height = 0.188!
        Me.KingakuH14.Left = 6.328!
        Me.KingakuH14.MultiLine = False
        Me.KingakuH14.Name = "KingakuH14"
        Me.KingakuH14.OutputFormat = resources.GetString("KingakuH14.OutputFormat")
        Me.KingakuH14.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH14.Text = "567,890,123"
        Me.KingakuH14.Top = 8.1!
        Me.KingakuH14.Width = 0.721!
        '
        'KingakuA15
        '
        Me.KingakuA15.CanGrow = False
        Me.KingakuA15.Height = 0.188!
        Me.KingakuA15.Left = 1.36!
        Me.KingakuA15.MultiLine = False
        Me.KingakuA15.Name = "KingakuA15"
        Me.KingakuA15.OutputFormat = resources.GetString("KingakuA15.OutputFormat")
        Me.KingakuA15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA15.Text = "567,890,123"
        Me.KingakuA15.Top = 8.551001!
        Me.KingakuA15.Width = 0.721!
        '
        'KingakuB15
        '
        Me.KingakuB15.CanGrow = False
        Me.KingakuB15.Height = 0.188!
        Me.KingakuB15.Left = 2.076!
        Me.KingakuB15.MultiLine = False
        Me.KingakuB15.Name = "KingakuB15"
        Me.KingakuB15.OutputFormat = resources.GetString("KingakuB15.OutputFormat")
        Me.KingakuB15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB15.Text = "567,890,123"
        Me.KingakuB15.Top = 8.551001!
        Me.KingakuB15.Width = 0.721!
        '
        'KingakuC15
        '
        Me.KingakuC15.CanGrow = False
        Me.KingakuC15.Height = 0.188!
        Me.KingakuC15.Left = 2.787!
        Me.KingakuC15.MultiLine = False
        Me.KingakuC15.Name = "KingakuC15"
        Me.KingakuC15.OutputFormat = resources.GetString("KingakuC15.OutputFormat")
        Me.KingakuC15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC15.Text = "567,890,123"
        Me.KingakuC15.Top = 8.551001!
        Me.KingakuC15.Width = 0.721!
        '
        'KingakuD15
        '
        Me.KingakuD15.CanGrow = False
        Me.KingakuD15.Height = 0.188!
        Me.KingakuD15.Left = 3.498!
        Me.KingakuD15.MultiLine = False
        Me.KingakuD15.Name = "KingakuD15"
        Me.KingakuD15.OutputFormat = resources.GetString("KingakuD15.OutputFormat")
        Me.KingakuD15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD15.Text = "567,890,123"
        Me.KingakuD15.Top = 8.551001!
        Me.KingakuD15.Width = 0.721!
        '
        'KingakuE15
        '
        Me.KingakuE15.CanGrow = False
        Me.KingakuE15.Height = 0.188!
        Me.KingakuE15.Left = 4.209!
        Me.KingakuE15.MultiLine = False
        Me.KingakuE15.Name = "KingakuE15"
        Me.KingakuE15.OutputFormat = resources.GetString("KingakuE15.OutputFormat")
        Me.KingakuE15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE15.Text = "567,890,123"
        Me.KingakuE15.Top = 8.551001!
        Me.KingakuE15.Width = 0.721!
        '
        'KingakuF15
        '
        Me.KingakuF15.CanGrow = False
        Me.KingakuF15.Height = 0.188!
        Me.KingakuF15.Left = 4.92!
        Me.KingakuF15.MultiLine = False
        Me.KingakuF15.Name = "KingakuF15"
        Me.KingakuF15.OutputFormat = resources.GetString("KingakuF15.OutputFormat")
        Me.KingakuF15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF15.Text = "567,890,123"
        Me.KingakuF15.Top = 8.551001!
        Me.KingakuF15.Width = 0.721!
        '
        'KingakuG15
        '
        Me.KingakuG15.CanGrow = False
        Me.KingakuG15.Height = 0.188!
        Me.KingakuG15.Left = 5.63!
        Me.KingakuG15.MultiLine = False
        Me.KingakuG15.Name = "KingakuG15"
        Me.KingakuG15.OutputFormat = resources.GetString("KingakuG15.OutputFormat")
        Me.KingakuG15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG15.Text = "567,890,123"
        Me.KingakuG15.Top = 8.551001!
        Me.KingakuG15.Width = 0.721!
        '
        'KingakuH15
        '
        Me.KingakuH15.CanGrow = False
        Me.KingakuH15.Height = 0.188!
        Me.KingakuH15.Left = 6.328!
        Me.KingakuH15.MultiLine = False
        Me.KingakuH15.Name = "KingakuH15"
        Me.KingakuH15.OutputFormat = resources.GetString("KingakuH15.OutputFormat")
        Me.KingakuH15.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH15.Text = "567,890,123"
        Me.KingakuH15.Top = 8.551001!
        Me.KingakuH15.Width = 0.721!
        '
        'KingakuA16
        '
        Me.KingakuA16.CanGrow = False
        Me.KingakuA16.Height = 0.188!
        Me.KingakuA16.Left = 1.36!
        Me.KingakuA16.MultiLine = False
        Me.KingakuA16.Name = "KingakuA16"
        Me.KingakuA16.OutputFormat = resources.GetString("KingakuA16.OutputFormat")
        Me.KingakuA16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuA16.Text = "567,890,123"
        Me.KingakuA16.Top = 9.021!
        Me.KingakuA16.Width = 0.721!
        '
        'KingakuB16
        '
        Me.KingakuB16.CanGrow = False
        Me.KingakuB16.Height = 0.188!
        Me.KingakuB16.Left = 2.076!
        Me.KingakuB16.MultiLine = False
        Me.KingakuB16.Name = "KingakuB16"
        Me.KingakuB16.OutputFormat = resources.GetString("KingakuB16.OutputFormat")
        Me.KingakuB16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuB16.Text = "567,890,123"
        Me.KingakuB16.Top = 9.021!
        Me.KingakuB16.Width = 0.721!
        '
        'KingakuC16
        '
        Me.KingakuC16.CanGrow = False
        Me.KingakuC16.Height = 0.188!
        Me.KingakuC16.Left = 2.787!
        Me.KingakuC16.MultiLine = False
        Me.KingakuC16.Name = "KingakuC16"
        Me.KingakuC16.OutputFormat = resources.GetString("KingakuC16.OutputFormat")
        Me.KingakuC16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuC16.Text = "567,890,123"
        Me.KingakuC16.Top = 9.021!
        Me.KingakuC16.Width = 0.721!
        '
        'KingakuD16
        '
        Me.KingakuD16.CanGrow = False
        Me.KingakuD16.Height = 0.188!
        Me.KingakuD16.Left = 3.498!
        Me.KingakuD16.MultiLine = False
        Me.KingakuD16.Name = "KingakuD16"
        Me.KingakuD16.OutputFormat = resources.GetString("KingakuD16.OutputFormat")
        Me.KingakuD16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuD16.Text = "567,890,123"
        Me.KingakuD16.Top = 9.021!
        Me.KingakuD16.Width = 0.721!
        '
        'KingakuE16
        '
        Me.KingakuE16.CanGrow = False
        Me.KingakuE16.Height = 0.188!
        Me.KingakuE16.Left = 4.209!
        Me.KingakuE16.MultiLine = False
        Me.KingakuE16.Name = "KingakuE16"
        Me.KingakuE16.OutputFormat = resources.GetString("KingakuE16.OutputFormat")
        Me.KingakuE16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuE16.Text = "567,890,123"
        Me.KingakuE16.Top = 9.021!
        Me.KingakuE16.Width = 0.721!
        '
        'KingakuF16
        '
        Me.KingakuF16.CanGrow = False
        Me.KingakuF16.Height = 0.188!
        Me.KingakuF16.Left = 4.92!
        Me.KingakuF16.MultiLine = False
        Me.KingakuF16.Name = "KingakuF16"
        Me.KingakuF16.OutputFormat = resources.GetString("KingakuF16.OutputFormat")
        Me.KingakuF16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuF16.Text = "567,890,123"
        Me.KingakuF16.Top = 9.021!
        Me.KingakuF16.Width = 0.721!
        '
        'KingakuG16
        '
        Me.KingakuG16.CanGrow = False
        Me.KingakuG16.Height = 0.188!
        Me.KingakuG16.Left = 5.63!
        Me.KingakuG16.MultiLine = False
        Me.KingakuG16.Name = "KingakuG16"
        Me.KingakuG16.OutputFormat = resources.GetString("KingakuG16.OutputFormat")
        Me.KingakuG16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuG16.Text = "567,890,123"
        Me.KingakuG16.Top = 9.021!
        Me.KingakuG16.Width = 0.721!
        '
        'KingakuH16
        '
        Me.KingakuH16.CanGrow = False
        Me.KingakuH16.Height = 0.188!
        Me.KingakuH16.Left = 6.328!
        Me.KingakuH16.MultiLine = False
        Me.KingakuH16.Name = "KingakuH16"
        Me.KingakuH16.OutputFormat = resources.GetString("KingakuH16.OutputFormat")
        Me.KingakuH16.Style = "font-family: JalnorexFont; font-size: 9pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 1"
        Me.KingakuH16.Text = "567,890,123"
        Me.KingakuH16.Top = 9.021!
        Me.KingakuH16.Width = 0.721!
        '
        'Title
        '
        Me.Title.Height = 0.313!
        Me.Title.Left = 1.815!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; ddo-char-set: 1"
        Me.Title.Text = "株 主 資 本 変 動 計 算 書"
        Me.Title.Top = 0.125!
        Me.Title.Width = 3.44!
        '
        'lblVersion_1_0_10
        '
        Me.lblVersion_1_0_10.Height = 0.2!
        Me.lblVersion_1_0_10.HyperLink = Nothing
        Me.lblVersion_1_0_10.Left = 0!
        Me.lblVersion_1_0_10.Name = "lblVersion_1_0_10"
        Me.lblVersion_1_0_10.Style = ""
        Me.lblVersion_1_0_10.Text = "Label"
        Me.lblVersion_1_0_10.Top = 0!
        Me.lblVersion_1_0_10.Visible = False
        Me.lblVersion_1_0_10.Width = 0.2!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.188!
        Me.ToJigyoNendo.Left = 5.422!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 9pt; text-align: right; vertical-align: middle; white-space: nowrap; " &
    "ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.625!
        Me.ToJigyoNendo.Width = 1.625!
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.188!
        Me.Tanni.Left = 4.5625!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 9pt; text-align: left; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1"
        Me.Tanni.Text = "（単位：千円）"
        Me.Tanni.Top = 0.625!
        Me.Tanni.Width = 0.875!
        '
        'TokiJunriekiName
        '
        Me.TokiJunriekiName.Height = 0.203125!
        Me.TokiJunriekiName.Left = 3.5035!
        Me.TokiJunriekiName.Name = "TokiJunriekiName"
        Me.TokiJunriekiName.Text = "当期純利益"
        Me.TokiJunriekiName.Top = 1.5!
        Me.TokiJunriekiName.Width = 0.72!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.006!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.83!
        Me.Line2.Width = 7.05!
        Me.Line2.X1 = 0.006!
        Me.Line2.X2 = 7.056!
        Me.Line2.Y1 = 1.83!
        Me.Line2.Y2 = 1.83!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 1.815!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 0.45225!
        Me.Line32.Width = 3.44!
        Me.Line32.X1 = 1.815!
        Me.Line32.X2 = 5.255!
        Me.Line32.Y1 = 0.45225!
        Me.Line32.Y2 = 0.45225!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 1.815!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 0.475625!
        Me.Line33.Width = 3.44!
        Me.Line33.X1 = 1.815!
        Me.Line33.X2 = 5.255!
        Me.Line33.Y1 = 0.475625!
        Me.Line33.Y2 = 0.475625!
        '
        'Line3
        '
        Me.Line3.Height = 8.55!
        Me.Line3.Left = 1.375!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.8!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 1.375!
        Me.Line3.X2 = 1.375!
        Me.Line3.Y1 = 0.8!
        Me.Line3.Y2 = 9.35!
        '
        'Line30
        '
        Me.Line30.Height = 8.55!
        Me.Line30.Left = 5.641!
        Me.Line30.LineWeight = 2.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 0.8!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 5.641!
        Me.Line30.X2 = 5.641!
        Me.Line30.Y1 = 0.8!
        Me.Line30.Y2 = 9.35!
        '
        'Line29
        '
        Me.Line29.Height = 8.035001!
        Me.Line29.Left = 4.93!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 1.315!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 4.93!
        Me.Line29.X2 = 4.93!
        Me.Line29.Y1 = 1.315!
        Me.Line29.Y2 = 9.35!
        '
        'Line28
        '
        Me.Line28.Height = 8.035001!
        Me.Line28.Left = 4.219!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 1.315!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 4.219!
        Me.Line28.X2 = 4.219!
        Me.Line28.Y1 = 1.315!
        Me.Line28.Y2 = 9.35!
        '
        'Line27
        '
        Me.Line27.Height = 8.035001!
        Me.Line27.Left = 3.508!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 1.315!
        Me.Line27.Width = 0.0!
        Me.Line27.X1 = 3.508!
        Me.Line27.X2 = 3.508!
        Me.Line27.Y1 = 1.315!
        Me.Line27.Y2 = 9.35!
        '
        'Line6
        '
        Me.Line6.Height = 8.55!
        Me.Line6.Left = 6.352!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.8!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 6.352!
        Me.Line6.X2 = 6.352!
        Me.Line6.Y1 = 0.8!
        Me.Line6.Y2 = 9.35!
        '
        'Line5
        '
        Me.Line5.Height = 8.035001!
        Me.Line5.Left = 2.797!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.315!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 2.797!
        Me.Line5.X2 = 2.797!
        Me.Line5.Y1 = 1.315!
        Me.Line5.Y2 = 9.35!
        '
        'Line4
        '
        Me.Line4.Height = 8.55!
        Me.Line4.Left = 2.086!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.8!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 2.086!
        Me.Line4.X2 = 2.086!
        Me.Line4.Y1 = 0.8!
        Me.Line4.Y2 = 9.35!
        '
        'Line8
        '
        Me.Line8.Height = 6.58!
        Me.Line8.Left = 0.176!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.83!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 0.176!
        Me.Line8.X2 = 0.176!
        Me.Line8.Y1 = 1.83!
        Me.Line8.Y2 = 8.41!
        '
        'Line9
        '
        Me.Line9.Height = 3.76!
        Me.Line9.Left = 0.346!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 2.3!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 0.346!
        Me.Line9.X2 = 0.346!
        Me.Line9.Y1 = 2.3!
        Me.Line9.Y2 = 6.06!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.006!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 7.0!
        Me.Line21.Width = 7.05!
        Me.Line21.X1 = 0.006!
        Me.Line21.X2 = 7.056!
        Me.Line21.Y1 = 7.0!
        Me.Line21.Y2 = 7.0!
        '
        'ZaiKsKessanshoKabuTate2OutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.07!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" &
            "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-s" &
            "ize-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" &
            "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblTokiHendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaShihonJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohonJunbikin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJoyoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJunbikin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaRiekiJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKurikoshiRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJoyoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJikoKabushiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihonTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHyokaKansanSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaYuken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaYuken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKurinobeHejjiSoneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHyokaTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShinkabuYoyakuken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZenkimatsuZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShinkabuHakko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJoyokinHaito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJikoKabushiki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJikoKabushiki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihonIgai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihonIgai2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihonIgai3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTokihendogakuTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTokimatsuZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTokihendogakuTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RowName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RowName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuA16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuC16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuD16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuE16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuF16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KingakuH16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokiJunriekiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
