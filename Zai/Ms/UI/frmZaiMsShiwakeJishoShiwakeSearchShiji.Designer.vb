Partial Public Class frmZaiMsShiwakeJishoShiwakeSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents optKariRonriKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKariRonriKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents gpbShiborikomi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents lblBumonCodeFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclBumonCodeFrom As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents cboBumonKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents txtTekiyo3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents txtTekiyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents txtTekiyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents uclBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    Protected Friend WithEvents uclTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclBumonCodeTo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents pnlTekiyoRonriKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optTekiyoRonriKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoRonriKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents picTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox

    Protected Friend WithEvents uclDenpyoNumber As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents txtDenpyoNumberFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblDenpyoNumberFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblDenpyoNumberFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtDenpyoNumberTo As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblDenpyoNumberTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents pnlOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
