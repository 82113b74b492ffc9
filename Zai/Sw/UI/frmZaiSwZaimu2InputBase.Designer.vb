Partial Class frmZaiSwZaimu2InputBase
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

    Friend WithEvents txtDenpyoDateMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiKamokuHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKashi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtKariHojoHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKashiBumon As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblShohizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtShohizeigaku As Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
    Friend WithEvents lblKakuchoTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuchoTekiyo As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblFusen As Framework.UI.JalnorexLabel
    Friend WithEvents uclFusen As Zai.Fw.UI.ZaiFwClipNoteButton
    Friend WithEvents uclKakuninMark As Zai.Fw.UI.ZaiFwKakuninMarkComboEditor
    Friend WithEvents lblKakuninMark As Framework.UI.JalnorexLabel
    Friend WithEvents lblDeleteKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtDeleteKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKessanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents chkNaibuTorihikiKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblNaibuTorihikiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtShohizeiKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents linNaibuTorihikiKbnBox As Framework.UI.JalnorexLine
    Friend WithEvents linLockIcon As Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuTop As Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuRight As Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuLeft As Framework.UI.JalnorexLine
    Friend WithEvents linShohizeigakuBottom As Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkRight As Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkLeft As Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkBottom As Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkTop As Framework.UI.JalnorexLine
    Friend WithEvents uclShoriSettei As Zai.Fw2.UI.ZaiFw2ShoriSettei
    Friend WithEvents uclKariHojoCode As Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
    Friend WithEvents uclKariKamokuCode As Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor

End Class
