Partial Class frmZaiSwKinoSelect
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents txtHyojiHojoName1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID10 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID9 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID8 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID7 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID6 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID5 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID4 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID3 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID2 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID1 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblZandakaDispKbn As Framework.UI.JalnorexLabel
    Friend WithEvents gpbImageDispPotision As Framework.UI.JalnorexGroupBox
End Class
