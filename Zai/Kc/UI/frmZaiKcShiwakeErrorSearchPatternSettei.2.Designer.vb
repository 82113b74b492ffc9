Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Protected Friend WithEvents uclFromKashiKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents uclToKashiKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents txtFromDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents uclFromKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Protected Friend WithEvents uclFromBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents uclToBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents uclToKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Protected Friend WithEvents txtToDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents txtFromKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents txtToKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblFromDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblToDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblFromKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents optSearchZeikomiKbn4 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents cmbSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
    Protected Friend WithEvents gpbTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents cmbTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents uclTokurei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents lblToKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
