Partial Class frmZaiSwKinoSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents optImageDispPotision2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optImageDispPotision1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optImageDispPotision0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents chkOptimumFont As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlZandakaList As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents txtHyojiHojoName17 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName17 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID17 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtHyojiHojoName16 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName16 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID16 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtHyojiHojoName15 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName15 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID15 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtHyojiHojoName14 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName14 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID14 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtHyojiHojoName13 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName13 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID13 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtHyojiHojoName12 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName12 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID12 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtHyojiHojoName11 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName11 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclZandakaKamokuNaibuID11 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents chkImageDisplay As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlImageDispPotision As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblImageDispPotision As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optDenpyoNumberSaibanKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

End Class
