Partial Public Class frmZaiGtMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbOutputKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optOutputKamoku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlMotochoKino As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optMotochoKino1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMotochoKino0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclMotochoKino As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbKamokuPageShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclFromKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclFromKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents lblFromKamokuPageShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFromPage As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtFromPage As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToPage As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblToKamokuPageShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToPage As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclToKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclToKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbJogaiShiteiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents linKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtHyojiName5 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName4 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtHyojiName1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode5 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclKamokuCode4 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclKamokuCode3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclKamokuCode2 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclKamokuCode1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName10 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode10 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName9 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode9 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
End Class
