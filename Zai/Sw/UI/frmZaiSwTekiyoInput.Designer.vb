Partial Class frmZaiSwTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    Friend WithEvents uclTekiyoCodeZeiRitsu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoRensoZeiRitsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclTekiyoKeyZeiRitsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclTekiyoCodeZeiRitsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclTekiyoRensoSeikyu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoRensoInput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoKeySeikyu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoKeyInput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoCodeSeikyu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoCodeInput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoRensoSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
    Friend WithEvents uclTekiyoRensoInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwInputKbnComboEditor
    Friend WithEvents uclTekiyoKeySeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
    Friend WithEvents uclTekiyoKeyInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwInputKbnComboEditor
    Friend WithEvents uclTekiyoCodeInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwInputKbnComboEditor
    Friend WithEvents uclTekiyoCodeSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
    Friend WithEvents uclTekiyoRensoKazei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoRensoKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclTekiyoKeyKazei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoKeyKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclTekiyoCodeKazei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoCodeKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents txtTekiyoRensoFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclTekiyoRensoFurigana As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtTekiyoKeyFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclTekiyoKeyFurigana As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtCodeTekiyoID As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTekiyoCodeFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclTekiyoCodeFurigana As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtTekiyoRensoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTekiyoKeyTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTekiyoCodeTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclTekiyoRensoTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoKeyTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoCodeTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTekiyoEntrySaki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoEntrySaki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoEntrySaki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoRensoKariKashiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoRensoKariKashiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents guiTekiyoCode As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase
End Class
