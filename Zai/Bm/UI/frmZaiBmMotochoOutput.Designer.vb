Partial Class frmZaiBmMotochoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents optOutputKamoku0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku2 As Framework.UI.JalnorexRadioButton

    Friend WithEvents txtFromKamokuName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclFromKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclToKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents gpbKamokuHanni As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFromToKamokuHanni As Framework.UI.JalnorexLabel

    Friend WithEvents gpbJogaiShiteiKamoku As Framework.UI.JalnorexGroupBox

    Friend WithEvents txtHyojiName10 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode10 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName9 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode9 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName8 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode8 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName7 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode7 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName6 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode6 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents linKamoku As Framework.UI.JalnorexLine
    Friend WithEvents txtHyojiName5 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode5 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName4 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode4 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName3 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode3 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode2 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName1 As Framework.UI.JalnorexTextEditor

End Class
