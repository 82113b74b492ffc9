Partial Public Class ZaiKsKessanshoShainYokoOutputEditSub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '修正するには、Windows フォーム デザイナを使用してください。  
    'コード エディタを使って修正しないでください。
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoShainYokoOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.KamokuNameL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuNameS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineUnder = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shihonkin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShihonJunbikin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SonotaShihonjoyokin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RiekiJunbikin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsumitatekin1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tsumitatekin2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KurinobeRiekiJoyokin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RiekiJoyokinGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KabunushiShihonGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SonotaYukashokenHyokasagakukin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KurinobeHejjiSonneki = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HyokaKansanSagakutoGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.JunShisanGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ShihonjoyokinGokei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblHyokaKansanTotal2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHyokaKansanTotal1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaYukashoken3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaYukashoken2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaYukashoken1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonkin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaShihonJoyokin3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHyokaKansanSagakuto = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RowName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RowName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKabunushiShihonTotal1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblShihonJunbikin1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonJunbikin2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaShihonJoyokin2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaShihonJoyokin1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonJoyokinTotal2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonJoyokinTotal3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonJoyokinTotal1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShihonJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJunbikin1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJunbikin2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSonotaRiekiJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKurikoshiRiekiJoyokin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJoyokinTotal2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJoyokinTotal3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRiekiJoyokinTotal1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKabunushiShihonTotal2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKabunushiShihonTotal3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKabunushiShihon = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKurinobeHejjiSoneki1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKurinobeHejjiSoneki2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKurinobeHejjiSoneki3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJunshisanTotal1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJunshisanTotal2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.KamokuNameL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuNameS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShihonJunbikin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonotaShihonjoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiekiJunbikin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsumitatekin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tsumitatekin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurinobeRiekiJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiekiJoyokinGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KabunushiShihonGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonotaYukashokenHyokasagakukin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurinobeHejjiSonneki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyokaKansanSagakutoGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JunShisanGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShihonjoyokinGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHyokaKansanTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHyokaKansanTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaYukashoken3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaYukashoken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaYukashoken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaShihonJoyokin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHyokaKansanSagakuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RowName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RowName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihonTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJunbikin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJunbikin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaShihonJoyokin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaShihonJoyokin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJoyokinTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJoyokinTotal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJoyokinTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShihonJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJunbikin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJunbikin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSonotaRiekiJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKurikoshiRiekiJoyokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJoyokinTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJoyokinTotal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRiekiJoyokinTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihonTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihonTotal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKabunushiShihon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKurinobeHejjiSoneki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKurinobeHejjiSoneki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKurinobeHejjiSoneki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJunshisanTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJunshisanTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KamokuNameL, Me.KamokuNameS, Me.Line8, Me.LineUnder, Me.Line11, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line37, Me.Line38, Me.Line39, Me.Line41, Me.Shihonkin, Me.ShihonJunbikin, Me.SonotaShihonjoyokin, Me.RiekiJunbikin, Me.Tsumitatekin1, Me.Tsumitatekin2, Me.KurinobeRiekiJoyokin, Me.RiekiJoyokinGokei, Me.KabunushiShihonGokei, Me.SonotaYukashokenHyokasagakukin, Me.KurinobeHejjiSonneki, Me.HyokaKansanSagakutoGokei, Me.JunShisanGokei, Me.Line10, Me.ShihonjoyokinGokei})
        Me.Detail.Height = 0.2277778!
        Me.Detail.Name = "Detail"
        '
        'KamokuNameL
        '
        Me.KamokuNameL.Height = 0.23!
        Me.KamokuNameL.Left = 0.02!
        Me.KamokuNameL.Name = "KamokuNameL"
        Me.KamokuNameL.Style = "font-size: 6.4pt; text-align: left"
        Me.KamokuNameL.Text = "＠２３４５６７８９懸懸２３４５６７８９０"
        Me.KamokuNameL.Top = 0.0!
        Me.KamokuNameL.Width = 0.94!
        '
        'KamokuNameS
        '
        Me.KamokuNameS.Height = 0.23!
        Me.KamokuNameS.Left = 0.11!
        Me.KamokuNameS.Name = "KamokuNameS"
        Me.KamokuNameS.Style = "font-size: 6.4pt; text-align: left"
        Me.KamokuNameS.Text = "２３４５６７８９０懸懸懸懸懸懸懸懸懸"
        Me.KamokuNameS.Top = 0.0!
        Me.KamokuNameS.Width = 0.84!
        '
        'Line8
        '
        Me.Line8.AnchorBottom = True
        Me.Line8.Height = 0.23!
        Me.Line8.Left = 0.006!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 0.006!
        Me.Line8.X2 = 0.006!
        Me.Line8.Y1 = 0.0!
        Me.Line8.Y2 = 0.23!
        '
        'LineUnder
        '
        Me.LineUnder.Height = 0.0!
        Me.LineUnder.Left = 0.0!
        Me.LineUnder.LineWeight = 1.0!
        Me.LineUnder.Name = "LineUnder"
        Me.LineUnder.Top = 0.223!
        Me.LineUnder.Width = 10.32992!
        Me.LineUnder.X1 = 0.0!
        Me.LineUnder.X2 = 10.32992!
        Me.LineUnder.Y1 = 0.223!
        Me.LineUnder.Y2 = 0.223!
        '
        'Line11
        '
        Me.Line11.AnchorBottom = True
        Me.Line11.Height = 0.23!
        Me.Line11.Left = 0.94!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 0.94!
        Me.Line11.X2 = 0.94!
        Me.Line11.Y1 = 0.0!
        Me.Line11.Y2 = 0.23!
        '
        'Line27
        '
        Me.Line27.AnchorBottom = True
        Me.Line27.Height = 0.23!
        Me.Line27.Left = 1.61063!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 0.0!
        Me.Line27.Width = 0.0!
        Me.Line27.X1 = 1.61063!
        Me.Line27.X2 = 1.61063!
        Me.Line27.Y1 = 0.0!
        Me.Line27.Y2 = 0.23!
        '
        'Line28
        '
        Me.Line28.AnchorBottom = True
        Me.Line28.Height = 0.23!
        Me.Line28.Left = 2.281102!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 0.0!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 2.281102!
        Me.Line28.X2 = 2.281102!
        Me.Line28.Y1 = 0.0!
        Me.Line28.Y2 = 0.23!
        '
        'Line29
        '
        Me.Line29.AnchorBottom = True
        Me.Line29.Height = 0.23!
        Me.Line29.Left = 2.951575!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 0.0!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 2.951575!
        Me.Line29.X2 = 2.951575!
        Me.Line29.Y1 = 0.0!
        Me.Line29.Y2 = 0.23!
        '
        'Line30
        '
        Me.Line30.AnchorBottom = True
        Me.Line30.Height = 0.23!
        Me.Line30.Left = 3.622047!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 0.0!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 3.622047!
        Me.Line30.X2 = 3.622047!
        Me.Line30.Y1 = 0.0!
        Me.Line30.Y2 = 0.23!
        '
        'Line31
        '
        Me.Line31.AnchorBottom = True
        Me.Line31.Height = 0.23!
        Me.Line31.Left = 4.29252!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 0.0!
        Me.Line31.Width = 0.0!
        Me.Line31.X1 = 4.29252!
        Me.Line31.X2 = 4.29252!
        Me.Line31.Y1 = 0.0!
        Me.Line31.Y2 = 0.23!
        '
        'Line32
        '
        Me.Line32.AnchorBottom = True
        Me.Line32.Height = 0.23!
        Me.Line32.Left = 4.962992!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 4.962992!
        Me.Line32.X2 = 4.962992!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.23!
        '
        'Line33
        '
        Me.Line33.AnchorBottom = True
        Me.Line33.Height = 0.23!
        Me.Line33.Left = 5.633465!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 0.0!
        Me.Line33.Width = 0.0!
        Me.Line33.X1 = 5.633465!
        Me.Line33.X2 = 5.633465!
        Me.Line33.Y1 = 0.0!
        Me.Line33.Y2 = 0.23!
        '
        'Line34
        '
        Me.Line34.AnchorBottom = True
        Me.Line34.Height = 0.23!
        Me.Line34.Left = 6.303937!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 0.0!
        Me.Line34.Width = 0.0!
        Me.Line34.X1 = 6.303937!
        Me.Line34.X2 = 6.303937!
        Me.Line34.Y1 = 0.0!
        Me.Line34.Y2 = 0.23!
        '
        'Line35
        '
        Me.Line35.AnchorBottom = True
        Me.Line35.Height = 0.23!
        Me.Line35.Left = 6.97441!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 0.0!
        Me.Line35.Width = 0.0!
        Me.Line35.X1 = 6.97441!
        Me.Line35.X2 = 6.97441!
        Me.Line35.Y1 = 0.0!
        Me.Line35.Y2 = 0.23!
        '
        'Line37
        '
        Me.Line37.AnchorBottom = True
        Me.Line37.Height = 0.23!
        Me.Line37.Left = 7.644882!
        Me.Line37.LineWeight = 2.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 0.0!
        Me.Line37.Width = 0.0!
        Me.Line37.X1 = 7.644882!
        Me.Line37.X2 = 7.644882!
        Me.Line37.Y1 = 0.0!
        Me.Line37.Y2 = 0.23!
        '
        'Line38
        '
        Me.Line38.AnchorBottom = True
        Me.Line38.Height = 0.23!
        Me.Line38.Left = 8.315354!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 0.0!
        Me.Line38.Width = 0.0!
        Me.Line38.X1 = 8.315354!
        Me.Line38.X2 = 8.315354!
        Me.Line38.Y1 = 0.0!
        Me.Line38.Y2 = 0.23!
        '
        'Line39
        '
        Me.Line39.AnchorBottom = True
        Me.Line39.Height = 0.23!
        Me.Line39.Left = 8.985826!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 0.0!
        Me.Line39.Width = 0.0!
        Me.Line39.X1 = 8.985826!
        Me.Line39.X2 = 8.985826!
        Me.Line39.Y1 = 0.0!
        Me.Line39.Y2 = 0.23!
        '
        'Line41
        '
        Me.Line41.AnchorBottom = True
        Me.Line41.Height = 0.23!
        Me.Line41.Left = 9.6563!
        Me.Line41.LineWeight = 2.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Top = 0.0!
        Me.Line41.Width = 0.0!
        Me.Line41.X1 = 9.6563!
        Me.Line41.X2 = 9.6563!
        Me.Line41.Y1 = 0.0!
        Me.Line41.Y2 = 0.23!
        '
        'Shihonkin
        '
        Me.Shihonkin.CanGrow = False
        Me.Shihonkin.Height = 0.1338583!
        Me.Shihonkin.Left = 0.9405169!
        Me.Shihonkin.MultiLine = False
        Me.Shihonkin.Name = "Shihonkin"
        Me.Shihonkin.OutputFormat = resources.GetString("Shihonkin.OutputFormat")
        Me.Shihonkin.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.Shihonkin.Text = "567,890,123"
        Me.Shihonkin.Top = 0.06299213!
        Me.Shihonkin.Width = 0.6704724!
        '
        'ShihonJunbikin
        '
        Me.ShihonJunbikin.CanGrow = False
        Me.ShihonJunbikin.Height = 0.1338583!
        Me.ShihonJunbikin.Left = 1.611417!
        Me.ShihonJunbikin.MultiLine = False
        Me.ShihonJunbikin.Name = "ShihonJunbikin"
        Me.ShihonJunbikin.OutputFormat = resources.GetString("ShihonJunbikin.OutputFormat")
        Me.ShihonJunbikin.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.ShihonJunbikin.Text = "567,890,123"
        Me.ShihonJunbikin.Top = 0.06299213!
        Me.ShihonJunbikin.Width = 0.6704724!
        '
        'SonotaShihonjoyokin
        '
        Me.SonotaShihonjoyokin.CanGrow = False
        Me.SonotaShihonjoyokin.Height = 0.1338583!
        Me.SonotaShihonjoyokin.Left = 2.28189!
        Me.SonotaShihonjoyokin.MultiLine = False
        Me.SonotaShihonjoyokin.Name = "SonotaShihonjoyokin"
        Me.SonotaShihonjoyokin.OutputFormat = resources.GetString("SonotaShihonjoyokin.OutputFormat")
        Me.SonotaShihonjoyokin.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.SonotaShihonjoyokin.Text = "567,890,123"
        Me.SonotaShihonjoyokin.Top = 0.06299213!
        Me.SonotaShihonjoyokin.Width = 0.6704724!
        '
        'RiekiJunbikin
        '
        Me.RiekiJunbikin.CanGrow = False
        Me.RiekiJunbikin.Height = 0.1338583!
        Me.RiekiJunbikin.Left = 3.623622!
        Me.RiekiJunbikin.MultiLine = False
        Me.RiekiJunbikin.Name = "RiekiJunbikin"
        Me.RiekiJunbikin.OutputFormat = resources.GetString("RiekiJunbikin.OutputFormat")
        Me.RiekiJunbikin.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.RiekiJunbikin.Text = "567,890,123"
        Me.RiekiJunbikin.Top = 0.06299213!
        Me.RiekiJunbikin.Width = 0.6704724!
        '
        'Tsumitatekin1
        '
        Me.Tsumitatekin1.CanGrow = False
        Me.Tsumitatekin1.Height = 0.1338583!
        Me.Tsumitatekin1.Left = 4.294488!
        Me.Tsumitatekin1.MultiLine = False
        Me.Tsumitatekin1.Name = "Tsumitatekin1"
        Me.Tsumitatekin1.OutputFormat = resources.GetString("Tsumitatekin1.OutputFormat")
        Me.Tsumitatekin1.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.Tsumitatekin1.Text = "567,890,123"
        Me.Tsumitatekin1.Top = 0.06299213!
        Me.Tsumitatekin1.Width = 0.6704724!
        '
        'Tsumitatekin2
        '
        Me.Tsumitatekin2.CanGrow = False
        Me.Tsumitatekin2.Height = 0.1338583!
        Me.Tsumitatekin2.Left = 4.965354!
        Me.Tsumitatekin2.MultiLine = False
        Me.Tsumitatekin2.Name = "Tsumitatekin2"
        Me.Tsumitatekin2.OutputFormat = resources.GetString("Tsumitatekin2.OutputFormat")
        Me.Tsumitatekin2.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.Tsumitatekin2.Text = "567,890,123"
        Me.Tsumitatekin2.Top = 0.06299213!
        Me.Tsumitatekin2.Width = 0.6704724!
        '
        'KurinobeRiekiJoyokin
        '
        Me.KurinobeRiekiJoyokin.CanGrow = False
        Me.KurinobeRiekiJoyokin.Height = 0.1338583!
        Me.KurinobeRiekiJoyokin.Left = 5.632677!
        Me.KurinobeRiekiJoyokin.MultiLine = False
        Me.KurinobeRiekiJoyokin.Name = "KurinobeRiekiJoyokin"
        Me.KurinobeRiekiJoyokin.OutputFormat = resources.GetString("KurinobeRiekiJoyokin.OutputFormat")
        Me.KurinobeRiekiJoyokin.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.KurinobeRiekiJoyokin.Text = "567,890,123"
        Me.KurinobeRiekiJoyokin.Top = 0.06299213!
        Me.KurinobeRiekiJoyokin.Width = 0.6704724!
        '
        'RiekiJoyokinGokei
        '
        Me.RiekiJoyokinGokei.CanGrow = False
        Me.RiekiJoyokinGokei.Height = 0.1338583!
        Me.RiekiJoyokinGokei.Left = 6.30315!
        Me.RiekiJoyokinGokei.MultiLine = False
        Me.RiekiJoyokinGokei.Name = "RiekiJoyokinGokei"
        Me.RiekiJoyokinGokei.OutputFormat = resources.GetString("RiekiJoyokinGokei.OutputFormat")
        Me.RiekiJoyokinGokei.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.RiekiJoyokinGokei.Text = "567,890,123"
        Me.RiekiJoyokinGokei.Top = 0.06299213!
        Me.RiekiJoyokinGokei.Width = 0.6704724!
        '
        'KabunushiShihonGokei
        '
        Me.KabunushiShihonGokei.CanGrow = False
        Me.KabunushiShihonGokei.Height = 0.1338583!
        Me.KabunushiShihonGokei.Left = 6.977953!
        Me.KabunushiShihonGokei.MultiLine = False
        Me.KabunushiShihonGokei.Name = "KabunushiShihonGokei"
        Me.KabunushiShihonGokei.OutputFormat = resources.GetString("KabunushiShihonGokei.OutputFormat")
        Me.KabunushiShihonGokei.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.KabunushiShihonGokei.Text = "567,890,123"
        Me.KabunushiShihonGokei.Top = 0.06299213!
        Me.KabunushiShihonGokei.Width = 0.6704724!
        '
        'SonotaYukashokenHyokasagakukin
        '
        Me.SonotaYukashokenHyokasagakukin.CanGrow = False
        Me.SonotaYukashokenHyokasagakukin.Height = 0.1338583!
        Me.SonotaYukashokenHyokasagakukin.Left = 7.640945!
        Me.SonotaYukashokenHyokasagakukin.MultiLine = False
        Me.SonotaYukashokenHyokasagakukin.Name = "SonotaYukashokenHyokasagakukin"
        Me.SonotaYukashokenHyokasagakukin.OutputFormat = resources.GetString("SonotaYukashokenHyokasagakukin.OutputFormat")
        Me.SonotaYukashokenHyokasagakukin.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.SonotaYukashokenHyokasagakukin.Text = "567,890,123"
        Me.SonotaYukashokenHyokasagakukin.Top = 0.06299213!
        Me.SonotaYukashokenHyokasagakukin.Width = 0.6704724!
        '
        'KurinobeHejjiSonneki
        '
        Me.KurinobeHejjiSonneki.CanGrow = False
        Me.KurinobeHejjiSonneki.Height = 0.1338583!
        Me.KurinobeHejjiSonneki.Left = 8.319685!
        Me.KurinobeHejjiSonneki.MultiLine = False
        Me.KurinobeHejjiSonneki.Name = "KurinobeHejjiSonneki"
        Me.KurinobeHejjiSonneki.OutputFormat = resources.GetString("KurinobeHejjiSonneki.OutputFormat")
        Me.KurinobeHejjiSonneki.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.KurinobeHejjiSonneki.Text = "567,890,123"
        Me.KurinobeHejjiSonneki.Top = 0.06299213!
        Me.KurinobeHejjiSonneki.Width = 0.6704724!
        '
        'HyokaKansanSagakutoGokei
        '
        Me.HyokaKansanSagakutoGokei.CanGrow = False
        Me.HyokaKansanSagakutoGokei.Height = 0.1338583!
        Me.HyokaKansanSagakutoGokei.Left = 8.990552!
        Me.HyokaKansanSagakutoGokei.MultiLine = False
        Me.HyokaKansanSagakutoGokei.Name = "HyokaKansanSagakutoGokei"
        Me.HyokaKansanSagakutoGokei.OutputFormat = resources.GetString("HyokaKansanSagakutoGokei.OutputFormat")
        Me.HyokaKansanSagakutoGokei.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.HyokaKansanSagakutoGokei.Text = "567,890,123"
        Me.HyokaKansanSagakutoGokei.Top = 0.06299213!
        Me.HyokaKansanSagakutoGokei.Width = 0.6704724!
        '
        'JunShisanGokei
        '
        Me.JunShisanGokei.CanGrow = False
        Me.JunShisanGokei.Height = 0.1338583!
        Me.JunShisanGokei.Left = 9.653543!
        Me.JunShisanGokei.MultiLine = False
        Me.JunShisanGokei.Name = "JunShisanGokei"
        Me.JunShisanGokei.OutputFormat = resources.GetString("JunShisanGokei.OutputFormat")
        Me.JunShisanGokei.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.JunShisanGokei.Text = "567,890,123"
        Me.JunShisanGokei.Top = 0.06299213!
        Me.JunShisanGokei.Width = 0.6704724!
        '
        'Line10
        '
        Me.Line10.AnchorBottom = True
        Me.Line10.Height = 0.23!
        Me.Line10.Left = 10.32992!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 10.32992!
        Me.Line10.X2 = 10.32992!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.23!
        '
        'ShihonjoyokinGokei
        '
        Me.ShihonjoyokinGokei.CanGrow = False
        Me.ShihonjoyokinGokei.Height = 0.1338583!
        Me.ShihonjoyokinGokei.Left = 2.952756!
        Me.ShihonjoyokinGokei.MultiLine = False
        Me.ShihonjoyokinGokei.Name = "ShihonjoyokinGokei"
        Me.ShihonjoyokinGokei.OutputFormat = resources.GetString("ShihonjoyokinGokei.OutputFormat")
        Me.ShihonjoyokinGokei.Style = "font-family: JalnorexFont; font-size: 7.5pt; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.ShihonjoyokinGokei.Text = "567,890,123"
        Me.ShihonjoyokinGokei.Top = 0.06299213!
        Me.ShihonjoyokinGokei.Width = 0.6704724!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblHyokaKansanTotal2, Me.lblHyokaKansanTotal1, Me.lblSonotaYukashoken3, Me.lblSonotaYukashoken2, Me.lblSonotaYukashoken1, Me.lblShihonkin, Me.lblSonotaShihonJoyokin3, Me.lblHyokaKansanSagakuto, Me.RowName1, Me.RowName2, Me.ToJigyoNendo, Me.Tanni, Me.KomonsakiName, Me.lblKabunushiShihonTotal1, Me.Line2, Me.Line4, Me.Line5, Me.Line7, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line22, Me.Line23, Me.Line24, Me.Line26, Me.lblShihonJunbikin1, Me.lblShihonJunbikin2, Me.lblSonotaShihonJoyokin2, Me.lblSonotaShihonJoyokin1, Me.lblShihonJoyokinTotal2, Me.lblShihonJoyokinTotal3, Me.lblShihonJoyokinTotal1, Me.lblShihonJoyokin, Me.lblRiekiJunbikin1, Me.lblRiekiJunbikin2, Me.lblRiekiJoyokin, Me.lblSonotaRiekiJoyokin, Me.lblKurikoshiRiekiJoyokin, Me.lblRiekiJoyokinTotal2, Me.lblRiekiJoyokinTotal3, Me.lblRiekiJoyokinTotal1, Me.lblKabunushiShihonTotal2, Me.lblKabunushiShihonTotal3, Me.lblKabunushiShihon, Me.lblKurinobeHejjiSoneki1, Me.lblKurinobeHejjiSoneki2, Me.lblKurinobeHejjiSoneki3, Me.lblJunshisanTotal1, Me.lblJunshisanTotal2, Me.Title, Me.lblVersion_1_0_0, Me.FromJigyoNendo, Me.Line3, Me.Line1, Me.Line6, Me.Line9, Me.Line42, Me.Line})
        Me.ReportHeader.Height = 1.547244!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblHyokaKansanTotal2
        '
        Me.lblHyokaKansanTotal2.Height = 0.188!
        Me.lblHyokaKansanTotal2.HyperLink = Nothing
        Me.lblHyokaKansanTotal2.Left = 9.008563!
        Me.lblHyokaKansanTotal2.Name = "lblHyokaKansanTotal2"
        Me.lblHyokaKansanTotal2.Style = "font-size: 8pt"
        Me.lblHyokaKansanTotal2.Text = "差額等合計"
        Me.lblHyokaKansanTotal2.Top = 1.263386!
        Me.lblHyokaKansanTotal2.Width = 0.625!
        '
        'lblHyokaKansanTotal1
        '
        Me.lblHyokaKansanTotal1.Height = 0.188!
        Me.lblHyokaKansanTotal1.HyperLink = Nothing
        Me.lblHyokaKansanTotal1.Left = 9.008563!
        Me.lblHyokaKansanTotal1.Name = "lblHyokaKansanTotal1"
        Me.lblHyokaKansanTotal1.Style = "font-size: 8pt"
        Me.lblHyokaKansanTotal1.Text = "評価・換算"
        Me.lblHyokaKansanTotal1.Top = 0.8826773!
        Me.lblHyokaKansanTotal1.Width = 0.625!
        '
        'lblSonotaYukashoken3
        '
        Me.lblSonotaYukashoken3.Height = 0.188!
        Me.lblSonotaYukashoken3.HyperLink = Nothing
        Me.lblSonotaYukashoken3.Left = 7.667618!
        Me.lblSonotaYukashoken3.Name = "lblSonotaYukashoken3"
        Me.lblSonotaYukashoken3.Style = "font-size: 8pt"
        Me.lblSonotaYukashoken3.Text = "評価差額金"
        Me.lblSonotaYukashoken3.Top = 1.263563!
        Me.lblSonotaYukashoken3.Width = 0.625!
        '
        'lblSonotaYukashoken2
        '
        Me.lblSonotaYukashoken2.Height = 0.1875!
        Me.lblSonotaYukashoken2.HyperLink = Nothing
        Me.lblSonotaYukashoken2.Left = 7.667618!
        Me.lblSonotaYukashoken2.Name = "lblSonotaYukashoken2"
        Me.lblSonotaYukashoken2.Style = "font-size: 8pt"
        Me.lblSonotaYukashoken2.Text = "有価 証券"
        Me.lblSonotaYukashoken2.Top = 1.073375!
        Me.lblSonotaYukashoken2.Width = 0.625!
        '
        'lblSonotaYukashoken1
        '
        Me.lblSonotaYukashoken1.Height = 0.188!
        Me.lblSonotaYukashoken1.HyperLink = Nothing
        Me.lblSonotaYukashoken1.Left = 7.667618!
        Me.lblSonotaYukashoken1.Name = "lblSonotaYukashoken1"
        Me.lblSonotaYukashoken1.Style = "font-size: 8pt"
        Me.lblSonotaYukashoken1.Text = "そ　の　他"
        Me.lblSonotaYukashoken1.Top = 0.8826773!
        Me.lblSonotaYukashoken1.Width = 0.625!
        '
        'lblShihonkin
        '
        Me.lblShihonkin.Height = 0.1875!
        Me.lblShihonkin.HyperLink = Nothing
        Me.lblShihonkin.Left = 0.962815!
        Me.lblShihonkin.Name = "lblShihonkin"
        Me.lblShihonkin.Style = ""
        Me.lblShihonkin.Text = "資本金"
        Me.lblShihonkin.Top = 1.073228!
        Me.lblShihonkin.Width = 0.625!
        '
        'lblSonotaShihonJoyokin3
        '
        Me.lblSonotaShihonJoyokin3.Height = 0.188!
        Me.lblSonotaShihonJoyokin3.HyperLink = Nothing
        Me.lblSonotaShihonJoyokin3.Left = 2.350839!
        Me.lblSonotaShihonJoyokin3.Name = "lblSonotaShihonJoyokin3"
        Me.lblSonotaShihonJoyokin3.Style = ""
        Me.lblSonotaShihonJoyokin3.Text = "剰余金"
        Me.lblSonotaShihonJoyokin3.Top = 1.30599!
        Me.lblSonotaShihonJoyokin3.Width = 0.531!
        '
        'lblHyokaKansanSagakuto
        '
        Me.lblHyokaKansanSagakuto.Height = 0.188!
        Me.lblHyokaKansanSagakuto.HyperLink = Nothing
        Me.lblHyokaKansanSagakuto.Left = 7.963091!
        Me.lblHyokaKansanSagakuto.Name = "lblHyokaKansanSagakuto"
        Me.lblHyokaKansanSagakuto.Style = ""
        Me.lblHyokaKansanSagakuto.Text = "評価・換算差額等"
        Me.lblHyokaKansanSagakuto.Top = 0.5905512!
        Me.lblHyokaKansanSagakuto.Width = 1.375!
        '
        'RowName1
        '
        Me.RowName1.Height = 0.3!
        Me.RowName1.Left = 4.312756!
        Me.RowName1.Name = "RowName1"
        Me.RowName1.Style = "font-size: 8.4pt; text-align: center"
        Me.RowName1.Text = "＠２３４５６７８９＠"
        Me.RowName1.Top = 1.235039!
        Me.RowName1.Width = 0.63!
        '
        'RowName2
        '
        Me.RowName2.Height = 0.3!
        Me.RowName2.Left = 4.983229!
        Me.RowName2.Name = "RowName2"
        Me.RowName2.Style = "font-size: 8.4pt; text-align: center"
        Me.RowName2.Text = "＠２３４５６７８９＠"
        Me.RowName2.Top = 1.235039!
        Me.RowName2.Width = 0.63!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.188!
        Me.ToJigyoNendo.Left = 8.897244!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日"
        Me.ToJigyoNendo.Top = 0.406693!
        Me.ToJigyoNendo.Width = 1.44!
        '
        'Tanni
        '
        Me.Tanni.CanGrow = False
        Me.Tanni.Height = 0.188!
        Me.Tanni.Left = 8.03537!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-size: 8pt; text-align: left; vertical-align: middle; white-space: nowrap"
        Me.Tanni.Text = "（単位：千円）"
        Me.Tanni.Top = 0.4063179!
        Me.Tanni.Width = 0.8125!
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.188!
        Me.KomonsakiName.Left = 0.063!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 8pt; text-align: left; vertical-align: middle"
        Me.KomonsakiName.Text = "株式会社　サンプルＸＸＸＸＸ５６７８９０"
        Me.KomonsakiName.Top = 0.37475!
        Me.KomonsakiName.Width = 3.125!
        '
        'lblKabunushiShihonTotal1
        '
        Me.lblKabunushiShihonTotal1.Height = 0.188!
        Me.lblKabunushiShihonTotal1.HyperLink = Nothing
        Me.lblKabunushiShihonTotal1.Left = 7.044146!
        Me.lblKabunushiShihonTotal1.Name = "lblKabunushiShihonTotal1"
        Me.lblKabunushiShihonTotal1.Style = ""
        Me.lblKabunushiShihonTotal1.Text = "社　員"
        Me.lblKabunushiShihonTotal1.Top = 0.8826773!
        Me.lblKabunushiShihonTotal1.Width = 0.531!
        '
        'Line2
        '
        Me.Line2.AnchorBottom = True
        Me.Line2.Height = 0.9678439!
        Me.Line2.Left = 0.006!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.57625!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 0.006!
        Me.Line2.X2 = 0.006!
        Me.Line2.Y1 = 0.57625!
        Me.Line2.Y2 = 1.544094!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.57625!
        Me.Line4.Width = 10.32992!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.32992!
        Me.Line4.Y1 = 0.57625!
        Me.Line4.Y2 = 0.57625!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 1.61063!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.996!
        Me.Line5.Width = 5.36378!
        Me.Line5.X1 = 1.61063!
        Me.Line5.X2 = 6.97441!
        Me.Line5.Y1 = 0.996!
        Me.Line5.Y2 = 0.996!
        '
        'Line7
        '
        Me.Line7.AnchorBottom = True
        Me.Line7.Height = 0.9680941!
        Me.Line7.Left = 0.94!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.5759999!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 0.94!
        Me.Line7.X2 = 0.94!
        Me.Line7.Y1 = 0.5759999!
        Me.Line7.Y2 = 1.544094!
        '
        'Line12
        '
        Me.Line12.AnchorBottom = True
        Me.Line12.Height = 0.757844!
        Me.Line12.Left = 1.61063!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.78625!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 1.61063!
        Me.Line12.X2 = 1.61063!
        Me.Line12.Y1 = 0.78625!
        Me.Line12.Y2 = 1.544094!
        '
        'Line13
        '
        Me.Line13.AnchorBottom = True
        Me.Line13.Height = 0.547844!
        Me.Line13.Left = 2.281102!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.99625!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 2.281102!
        Me.Line13.X2 = 2.281102!
        Me.Line13.Y1 = 0.99625!
        Me.Line13.Y2 = 1.544094!
        '
        'Line14
        '
        Me.Line14.AnchorBottom = True
        Me.Line14.Height = 0.547844!
        Me.Line14.Left = 2.951575!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.99625!
        Me.Line14.Width = 0.0!
        Me.Line14.X1 = 2.951575!
        Me.Line14.X2 = 2.951575!
        Me.Line14.Y1 = 0.99625!
        Me.Line14.Y2 = 1.544094!
        '
        'Line15
        '
        Me.Line15.AnchorBottom = True
        Me.Line15.Height = 0.757844!
        Me.Line15.Left = 3.622047!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.78625!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 3.622047!
        Me.Line15.X2 = 3.622047!
        Me.Line15.Y1 = 0.78625!
        Me.Line15.Y2 = 1.544094!
        '
        'Line16
        '
        Me.Line16.AnchorBottom = True
        Me.Line16.Height = 0.547844!
        Me.Line16.Left = 4.29252!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.99625!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 4.29252!
        Me.Line16.X2 = 4.29252!
        Me.Line16.Y1 = 0.99625!
        Me.Line16.Y2 = 1.544094!
        '
        'Line17
        '
        Me.Line17.AnchorBottom = True
        Me.Line17.Height = 0.337844!
        Me.Line17.Left = 4.962992!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 1.20625!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 4.962992!
        Me.Line17.X2 = 4.962992!
        Me.Line17.Y1 = 1.20625!
        Me.Line17.Y2 = 1.544094!
        '
        'Line18
        '
        Me.Line18.AnchorBottom = True
        Me.Line18.Height = 0.337844!
        Me.Line18.Left = 5.633465!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 1.20625!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 5.633465!
        Me.Line18.X2 = 5.633465!
        Me.Line18.Y1 = 1.20625!
        Me.Line18.Y2 = 1.544094!
        '
        'Line19
        '
        Me.Line19.Height = 0.55175!
        Me.Line19.Left = 6.303937!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0.99625!
        Me.Line19.Width = 0.0!
        Me.Line19.X1 = 6.303937!
        Me.Line19.X2 = 6.303937!
        Me.Line19.Y1 = 0.99625!
        Me.Line19.Y2 = 1.548!
        '
        'Line20
        '
        Me.Line20.AnchorBottom = True
        Me.Line20.Height = 0.757844!
        Me.Line20.Left = 6.97441!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 0.78625!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 6.97441!
        Me.Line20.X2 = 6.97441!
        Me.Line20.Y1 = 0.78625!
        Me.Line20.Y2 = 1.544094!
        '
        'Line22
        '
        Me.Line22.AnchorBottom = True
        Me.Line22.Height = 0.9680941!
        Me.Line22.Left = 7.644882!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0.5759999!
        Me.Line22.Width = 0!
        Me.Line22.X1 = 7.644882!
        Me.Line22.X2 = 7.644882!
        Me.Line22.Y1 = 0.5759999!
        Me.Line22.Y2 = 1.544094!
        '
        'Line23
        '
        Me.Line23.AnchorBottom = True
        Me.Line23.Height = 0.757844!
        Me.Line23.Left = 8.315354!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0.78625!
        Me.Line23.Width = 0!
        Me.Line23.X1 = 8.315354!
        Me.Line23.X2 = 8.315354!
        Me.Line23.Y1 = 0.78625!
        Me.Line23.Y2 = 1.544094!
        '
        'Line24
        '
        Me.Line24.AnchorBottom = True
        Me.Line24.Height = 0.757844!
        Me.Line24.Left = 8.985826!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.78625!
        Me.Line24.Width = 0!
        Me.Line24.X1 = 8.985826!
        Me.Line24.X2 = 8.985826!
        Me.Line24.Y1 = 0.78625!
        Me.Line24.Y2 = 1.544094!
        '
        'Line26
        '
        Me.Line26.AnchorBottom = True
        Me.Line26.Height = 0.9678439!
        Me.Line26.Left = 9.6563!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 0.57625!
        Me.Line26.Width = 0!
        Me.Line26.X1 = 9.6563!
        Me.Line26.X2 = 9.6563!
        Me.Line26.Y1 = 0.57625!
        Me.Line26.Y2 = 1.544094!
        '
        'lblShihonJunbikin1
        '
        Me.lblShihonJunbikin1.Height = 0.1875!
        Me.lblShihonJunbikin1.HyperLink = Nothing
        Me.lblShihonJunbikin1.Left = 1.680241!
        Me.lblShihonJunbikin1.Name = "lblShihonJunbikin1"
        Me.lblShihonJunbikin1.Style = ""
        Me.lblShihonJunbikin1.Text = "資　本"
        Me.lblShihonJunbikin1.Top = 1.051181!
        Me.lblShihonJunbikin1.Width = 0.53125!
        '
        'lblShihonJunbikin2
        '
        Me.lblShihonJunbikin2.Height = 0.188!
        Me.lblShihonJunbikin2.HyperLink = Nothing
        Me.lblShihonJunbikin2.Left = 1.680241!
        Me.lblShihonJunbikin2.Name = "lblShihonJunbikin2"
        Me.lblShihonJunbikin2.Style = ""
        Me.lblShihonJunbikin2.Text = "準備金"
        Me.lblShihonJunbikin2.Top = 1.306181!
        Me.lblShihonJunbikin2.Width = 0.531!
        '
        'lblSonotaShihonJoyokin2
        '
        Me.lblSonotaShihonJoyokin2.Height = 0.1875!
        Me.lblSonotaShihonJoyokin2.HyperLink = Nothing
        Me.lblSonotaShihonJoyokin2.Left = 2.350839!
        Me.lblSonotaShihonJoyokin2.Name = "lblSonotaShihonJoyokin2"
        Me.lblSonotaShihonJoyokin2.Style = ""
        Me.lblSonotaShihonJoyokin2.Text = "資　本"
        Me.lblSonotaShihonJoyokin2.Top = 1.17874!
        Me.lblSonotaShihonJoyokin2.Width = 0.53125!
        '
        'lblSonotaShihonJoyokin1
        '
        Me.lblSonotaShihonJoyokin1.Height = 0.188!
        Me.lblSonotaShihonJoyokin1.HyperLink = Nothing
        Me.lblSonotaShihonJoyokin1.Left = 2.350839!
        Me.lblSonotaShihonJoyokin1.Name = "lblSonotaShihonJoyokin1"
        Me.lblSonotaShihonJoyokin1.Style = ""
        Me.lblSonotaShihonJoyokin1.Text = "その他"
        Me.lblSonotaShihonJoyokin1.Top = 1.051181!
        Me.lblSonotaShihonJoyokin1.Width = 0.531!
        '
        'lblShihonJoyokinTotal2
        '
        Me.lblShihonJoyokinTotal2.Height = 0.1875!
        Me.lblShihonJoyokinTotal2.HyperLink = Nothing
        Me.lblShihonJoyokinTotal2.Left = 3.021061!
        Me.lblShihonJoyokinTotal2.Name = "lblShihonJoyokinTotal2"
        Me.lblShihonJoyokinTotal2.Style = ""
        Me.lblShihonJoyokinTotal2.Text = "剰余金"
        Me.lblShihonJoyokinTotal2.Top = 1.17875!
        Me.lblShihonJoyokinTotal2.Width = 0.53125!
        '
        'lblShihonJoyokinTotal3
        '
        Me.lblShihonJoyokinTotal3.Height = 0.188!
        Me.lblShihonJoyokinTotal3.HyperLink = Nothing
        Me.lblShihonJoyokinTotal3.Left = 3.021311!
        Me.lblShihonJoyokinTotal3.Name = "lblShihonJoyokinTotal3"
        Me.lblShihonJoyokinTotal3.Style = ""
        Me.lblShihonJoyokinTotal3.Text = "合　計"
        Me.lblShihonJoyokinTotal3.Top = 1.306!
        Me.lblShihonJoyokinTotal3.Width = 0.531!
        '
        'lblShihonJoyokinTotal1
        '
        Me.lblShihonJoyokinTotal1.Height = 0.188!
        Me.lblShihonJoyokinTotal1.HyperLink = Nothing
        Me.lblShihonJoyokinTotal1.Left = 3.021311!
        Me.lblShihonJoyokinTotal1.Name = "lblShihonJoyokinTotal1"
        Me.lblShihonJoyokinTotal1.Style = ""
        Me.lblShihonJoyokinTotal1.Text = "資　本"
        Me.lblShihonJoyokinTotal1.Top = 1.051181!
        Me.lblShihonJoyokinTotal1.Width = 0.531!
        '
        'lblShihonJoyokin
        '
        Me.lblShihonJoyokin.Height = 0.188!
        Me.lblShihonJoyokin.HyperLink = Nothing
        Me.lblShihonJoyokin.Left = 2.272589!
        Me.lblShihonJoyokin.Name = "lblShihonJoyokin"
        Me.lblShihonJoyokin.Style = ""
        Me.lblShihonJoyokin.Text = "資本剰余金"
        Me.lblShihonJoyokin.Top = 0.796875!
        Me.lblShihonJoyokin.Width = 0.6875!
        '
        'lblRiekiJunbikin1
        '
        Me.lblRiekiJunbikin1.Height = 0.1875!
        Me.lblRiekiJunbikin1.HyperLink = Nothing
        Me.lblRiekiJunbikin1.Left = 3.691658!
        Me.lblRiekiJunbikin1.Name = "lblRiekiJunbikin1"
        Me.lblRiekiJunbikin1.Style = ""
        Me.lblRiekiJunbikin1.Text = "利　益"
        Me.lblRiekiJunbikin1.Top = 1.051181!
        Me.lblRiekiJunbikin1.Width = 0.53125!
        '
        'lblRiekiJunbikin2
        '
        Me.lblRiekiJunbikin2.Height = 0.188!
        Me.lblRiekiJunbikin2.HyperLink = Nothing
        Me.lblRiekiJunbikin2.Left = 3.691908!
        Me.lblRiekiJunbikin2.Name = "lblRiekiJunbikin2"
        Me.lblRiekiJunbikin2.Style = ""
        Me.lblRiekiJunbikin2.Text = "準備金"
        Me.lblRiekiJunbikin2.Top = 1.306181!
        Me.lblRiekiJunbikin2.Width = 0.531!
        '
        'lblRiekiJoyokin
        '
        Me.lblRiekiJoyokin.Height = 0.188!
        Me.lblRiekiJoyokin.HyperLink = Nothing
        Me.lblRiekiJoyokin.Left = 4.954478!
        Me.lblRiekiJoyokin.Name = "lblRiekiJoyokin"
        Me.lblRiekiJoyokin.Style = ""
        Me.lblRiekiJoyokin.Text = "利益剰余金"
        Me.lblRiekiJoyokin.Top = 0.796875!
        Me.lblRiekiJoyokin.Width = 0.6875!
        '
        'lblSonotaRiekiJoyokin
        '
        Me.lblSonotaRiekiJoyokin.Height = 0.188!
        Me.lblSonotaRiekiJoyokin.HyperLink = Nothing
        Me.lblSonotaRiekiJoyokin.Left = 4.673228!
        Me.lblSonotaRiekiJoyokin.Name = "lblSonotaRiekiJoyokin"
        Me.lblSonotaRiekiJoyokin.Style = ""
        Me.lblSonotaRiekiJoyokin.Text = "その他利益剰余金"
        Me.lblSonotaRiekiJoyokin.Top = 1.015875!
        Me.lblSonotaRiekiJoyokin.Width = 1.25!
        '
        'lblKurikoshiRiekiJoyokin
        '
        Me.lblKurikoshiRiekiJoyokin.Height = 0.3!
        Me.lblKurikoshiRiekiJoyokin.HyperLink = Nothing
        Me.lblKurikoshiRiekiJoyokin.Left = 5.703701!
        Me.lblKurikoshiRiekiJoyokin.Name = "lblKurikoshiRiekiJoyokin"
        Me.lblKurikoshiRiekiJoyokin.Style = "font-size: 9pt; text-align: left"
        Me.lblKurikoshiRiekiJoyokin.Text = "繰越利益剰 余 金"
        Me.lblKurikoshiRiekiJoyokin.Top = 1.235039!
        Me.lblKurikoshiRiekiJoyokin.Width = 0.53!
        '
        'lblRiekiJoyokinTotal2
        '
        Me.lblRiekiJoyokinTotal2.Height = 0.1875!
        Me.lblRiekiJoyokinTotal2.HyperLink = Nothing
        Me.lblRiekiJoyokinTotal2.Left = 6.373424!
        Me.lblRiekiJoyokinTotal2.Name = "lblRiekiJoyokinTotal2"
        Me.lblRiekiJoyokinTotal2.Style = ""
        Me.lblRiekiJoyokinTotal2.Text = "剰余金"
        Me.lblRiekiJoyokinTotal2.Top = 1.17874!
        Me.lblRiekiJoyokinTotal2.Width = 0.53125!
        '
        'lblRiekiJoyokinTotal3
        '
        Me.lblRiekiJoyokinTotal3.Height = 0.188!
        Me.lblRiekiJoyokinTotal3.HyperLink = Nothing
        Me.lblRiekiJoyokinTotal3.Left = 6.373673!
        Me.lblRiekiJoyokinTotal3.Name = "lblRiekiJoyokinTotal3"
        Me.lblRiekiJoyokinTotal3.Style = ""
        Me.lblRiekiJoyokinTotal3.Text = "合　計"
        Me.lblRiekiJoyokinTotal3.Top = 1.30599!
        Me.lblRiekiJoyokinTotal3.Width = 0.531!
        '
        'lblRiekiJoyokinTotal1
        '
        Me.lblRiekiJoyokinTotal1.Height = 0.188!
        Me.lblRiekiJoyokinTotal1.HyperLink = Nothing
        Me.lblRiekiJoyokinTotal1.Left = 6.373673!
        Me.lblRiekiJoyokinTotal1.Name = "lblRiekiJoyokinTotal1"
        Me.lblRiekiJoyokinTotal1.Style = ""
        Me.lblRiekiJoyokinTotal1.Text = "利　益"
        Me.lblRiekiJoyokinTotal1.Top = 1.051181!
        Me.lblRiekiJoyokinTotal1.Width = 0.531!
        '
        'lblKabunushiShihonTotal2
        '
        Me.lblKabunushiShihonTotal2.Height = 0.1875!
        Me.lblKabunushiShihonTotal2.HyperLink = Nothing
        Me.lblKabunushiShihonTotal2.Left = 7.043896!
        Me.lblKabunushiShihonTotal2.Name = "lblKabunushiShihonTotal2"
        Me.lblKabunushiShihonTotal2.Style = ""
        Me.lblKabunushiShihonTotal2.Text = "資　本"
        Me.lblKabunushiShihonTotal2.Top = 1.073375!
        Me.lblKabunushiShihonTotal2.Width = 0.53125!
        '
        'lblKabunushiShihonTotal3
        '
        Me.lblKabunushiShihonTotal3.Height = 0.188!
        Me.lblKabunushiShihonTotal3.HyperLink = Nothing
        Me.lblKabunushiShihonTotal3.Left = 7.044146!
        Me.lblKabunushiShihonTotal3.Name = "lblKabunushiShihonTotal3"
        Me.lblKabunushiShihonTotal3.Style = ""
        Me.lblKabunushiShihonTotal3.Text = "合　計"
        Me.lblKabunushiShihonTotal3.Top = 1.263563!
        Me.lblKabunushiShihonTotal3.Width = 0.531!
        '
        'lblKabunushiShihon
        '
        Me.lblKabunushiShihon.Height = 0.188!
        Me.lblKabunushiShihon.HyperLink = Nothing
        Me.lblKabunushiShihon.Left = 3.823691!
        Me.lblKabunushiShihon.Name = "lblKabunushiShihon"
        Me.lblKabunushiShihon.Style = ""
        Me.lblKabunushiShihon.Text = "社　員　資　本"
        Me.lblKabunushiShihon.Top = 0.590625!
        Me.lblKabunushiShihon.Width = 0.9375!
        '
        'lblKurinobeHejjiSoneki1
        '
        Me.lblKurinobeHejjiSoneki1.Height = 0.188!
        Me.lblKurinobeHejjiSoneki1.HyperLink = Nothing
        Me.lblKurinobeHejjiSoneki1.Left = 8.385091!
        Me.lblKurinobeHejjiSoneki1.Name = "lblKurinobeHejjiSoneki1"
        Me.lblKurinobeHejjiSoneki1.Style = ""
        Me.lblKurinobeHejjiSoneki1.Text = "繰　延"
        Me.lblKurinobeHejjiSoneki1.Top = 0.8826773!
        Me.lblKurinobeHejjiSoneki1.Width = 0.531!
        '
        'lblKurinobeHejjiSoneki2
        '
        Me.lblKurinobeHejjiSoneki2.Height = 0.1875!
        Me.lblKurinobeHejjiSoneki2.HyperLink = Nothing
        Me.lblKurinobeHejjiSoneki2.Left = 8.384841!
        Me.lblKurinobeHejjiSoneki2.Name = "lblKurinobeHejjiSoneki2"
        Me.lblKurinobeHejjiSoneki2.Style = ""
        Me.lblKurinobeHejjiSoneki2.Text = "ヘッジ"
        Me.lblKurinobeHejjiSoneki2.Top = 1.073375!
        Me.lblKurinobeHejjiSoneki2.Width = 0.53125!
        '
        'lblKurinobeHejjiSoneki3
        '
        Me.lblKurinobeHejjiSoneki3.Height = 0.188!
        Me.lblKurinobeHejjiSoneki3.HyperLink = Nothing
        Me.lblKurinobeHejjiSoneki3.Left = 8.385091!
        Me.lblKurinobeHejjiSoneki3.Name = "lblKurinobeHejjiSoneki3"
        Me.lblKurinobeHejjiSoneki3.Style = ""
        Me.lblKurinobeHejjiSoneki3.Text = "損　益"
        Me.lblKurinobeHejjiSoneki3.Top = 1.263563!
        Me.lblKurinobeHejjiSoneki3.Width = 0.531!
        '
        'lblJunshisanTotal1
        '
        Me.lblJunshisanTotal1.Height = 0.188!
        Me.lblJunshisanTotal1.HyperLink = Nothing
        Me.lblJunshisanTotal1.Left = 9.72761!
        Me.lblJunshisanTotal1.Name = "lblJunshisanTotal1"
        Me.lblJunshisanTotal1.Style = ""
        Me.lblJunshisanTotal1.Text = "純資産"
        Me.lblJunshisanTotal1.Top = 0.7862206!
        Me.lblJunshisanTotal1.Width = 0.531!
        '
        'lblJunshisanTotal2
        '
        Me.lblJunshisanTotal2.Height = 0.188!
        Me.lblJunshisanTotal2.HyperLink = Nothing
        Me.lblJunshisanTotal2.Left = 9.75143!
        Me.lblJunshisanTotal2.Name = "lblJunshisanTotal2"
        Me.lblJunshisanTotal2.Style = ""
        Me.lblJunshisanTotal2.Text = "合　計"
        Me.lblJunshisanTotal2.Top = 1.153937!
        Me.lblJunshisanTotal2.Width = 0.531!
        '
        'Title
        '
        Me.Title.Height = 0.313!
        Me.Title.Left = 3.162937!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt"
        Me.Title.Text = "社　員　資　本　等　変　動　計　算　書"
        Me.Title.Top = 0.03125!
        Me.Title.Width = 4.393126!
        '
        'lblVersion_1_0_0
        '
        Me.lblVersion_1_0_0.Height = 0.2!
        Me.lblVersion_1_0_0.HyperLink = Nothing
        Me.lblVersion_1_0_0.Left = 0.0!
        Me.lblVersion_1_0_0.Name = "lblVersion_1_0_0"
        Me.lblVersion_1_0_0.Style = ""
        Me.lblVersion_1_0_0.Text = "Label"
        Me.lblVersion_1_0_0.Top = 0.0!
        Me.lblVersion_1_0_0.Visible = False
        Me.lblVersion_1_0_0.Width = 0.2!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.188!
        Me.FromJigyoNendo.Left = 8.897244!
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日"
        Me.FromJigyoNendo.Top = 0.2496931!
        Me.FromJigyoNendo.Width = 1.44!
        '
        'Line3
        '
        Me.Line3.AnchorBottom = True
        Me.Line3.Height = 0.9680941!
        Me.Line3.Left = 10.32992!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.576125!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 10.32992!
        Me.Line3.X2 = 10.32992!
        Me.Line3.Y1 = 0.576125!
        Me.Line3.Y2 = 1.544219!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.544!
        Me.Line1.Width = 10.32992!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.32992!
        Me.Line1.Y1 = 1.544!
        Me.Line1.Y2 = 1.544!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 4.29252!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.20625!
        Me.Line6.Width = 2.011417!
        Me.Line6.X1 = 4.29252!
        Me.Line6.X2 = 6.303937!
        Me.Line6.Y1 = 1.20625!
        Me.Line6.Y2 = 1.20625!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 3.162937!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.328125!
        Me.Line9.Width = 4.393126!
        Me.Line9.X1 = 3.162937!
        Me.Line9.X2 = 7.556063!
        Me.Line9.Y1 = 0.328125!
        Me.Line9.Y2 = 0.328125!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 3.162937!
        Me.Line42.LineWeight = 1.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Top = 0.3515!
        Me.Line42.Width = 4.393126!
        Me.Line42.X1 = 3.162937!
        Me.Line42.X2 = 7.556063!
        Me.Line42.Y1 = 0.3515!
        Me.Line42.Y2 = 0.3515!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.94!
        Me.Line.LineWeight = 1.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.786!
        Me.Line.Width = 8.7163!
        Me.Line.X1 = 0.94!
        Me.Line.X2 = 9.6563!
        Me.Line.Y1 = 0.786!
        Me.Line.Y2 = 0.786!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ZaiKsKessanshoShainYokoOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.402!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt;" &
            " font-size-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KamokuNameL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuNameS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShihonJunbikin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonotaShihonjoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiekiJunbikin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsumitatekin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tsumitatekin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurinobeRiekiJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiekiJoyokinGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KabunushiShihonGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonotaYukashokenHyokasagakukin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurinobeHejjiSonneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyokaKansanSagakutoGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JunShisanGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShihonjoyokinGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHyokaKansanTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHyokaKansanTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaYukashoken3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaYukashoken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaYukashoken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaShihonJoyokin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHyokaKansanSagakuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RowName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RowName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihonTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJunbikin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJunbikin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaShihonJoyokin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaShihonJoyokin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJoyokinTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJoyokinTotal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJoyokinTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShihonJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJunbikin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJunbikin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSonotaRiekiJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKurikoshiRiekiJoyokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJoyokinTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJoyokinTotal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRiekiJoyokinTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihonTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihonTotal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKabunushiShihon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKurinobeHejjiSoneki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKurinobeHejjiSoneki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKurinobeHejjiSoneki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJunshisanTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJunshisanTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region "コントロール"

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private lblHyokaKansanSagakuto As GrapeCity.ActiveReports.SectionReportModel.Label
    Private RowName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private RowName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKabunushiShihonTotal1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblShihonkin As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblShihonJunbikin1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblShihonJunbikin2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSonotaShihonJoyokin2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSonotaShihonJoyokin3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSonotaShihonJoyokin1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblShihonJoyokinTotal2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblShihonJoyokinTotal3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblShihonJoyokinTotal1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblShihonJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblRiekiJunbikin1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblRiekiJunbikin2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblRiekiJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSonotaRiekiJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKurikoshiRiekiJoyokin As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblRiekiJoyokinTotal2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblRiekiJoyokinTotal3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblRiekiJoyokinTotal1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKabunushiShihonTotal2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKabunushiShihonTotal3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKabunushiShihon As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKurinobeHejjiSoneki1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKurinobeHejjiSoneki2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKurinobeHejjiSoneki3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSonotaYukashoken1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSonotaYukashoken2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblSonotaYukashoken3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHyokaKansanTotal1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHyokaKansanTotal2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJunshisanTotal1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJunshisanTotal2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuNameL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuNameS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private LineUnder As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line35 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Shihonkin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ShihonJunbikin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SonotaShihonjoyokin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private RiekiJunbikin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsumitatekin1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Tsumitatekin2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KurinobeRiekiJoyokin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private RiekiJoyokinGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KabunushiShihonGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private SonotaYukashokenHyokasagakukin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KurinobeHejjiSonneki As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HyokaKansanSagakutoGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private JunShisanGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private ShihonjoyokinGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox

#End Region

End Class
