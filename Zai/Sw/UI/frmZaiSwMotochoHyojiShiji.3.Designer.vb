Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents uclShiwakeMenu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu
    Friend WithEvents lblCaution As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclImportShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbKeigenZeiColorShiji As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKeigenZeiBackColor As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclKeigenZeiBackColor As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKeigenZeiColorDisplayKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKeigenZeiColorDisplayKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbColorShiji As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblBackColor As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorSeikyuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorZeiritsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclBackColor As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents cmbSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
    Friend WithEvents optSearchZeikomiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn4 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents cmbTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents uclTokurei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboImportShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Public WithEvents FintechImageList As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList
    Friend WithEvents guiShiwakeGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
End Class
