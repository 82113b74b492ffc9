Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

    Friend WithEvents uclKariHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
    Friend WithEvents uclKariKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
    Friend WithEvents chkNaibuTorihikiKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents linKakuninMarkBottom As Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkTop As Framework.UI.JalnorexLine
    Friend WithEvents uclFusen As Zai.Fw.UI.ZaiFwClipNoteButton
    Friend WithEvents lblKari As Framework.UI.JalnorexLabel
    Friend WithEvents txtKariKamokuHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKariInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtKashiHojoHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariBumon As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents txtDenpyoDateDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDenpyoDateMonth As Framework.UI.JalnorexLabel
    Friend WithEvents txtDenpyoNumber As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKashiInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtDenpyoDateMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiKamokuHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKashi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtKariHojoHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKashiSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuchoTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblFusen As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMark As Framework.UI.JalnorexLabel
    Friend WithEvents linNaibuTorihikiKbnBox As Framework.UI.JalnorexLine
    Friend WithEvents lblDeleteKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtDeleteKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKessanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents uclTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwTekiyoTextEditor
    Friend WithEvents uclKakuninMark As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKakuninMarkComboEditor
    Friend WithEvents lblEmptyBox As Framework.UI.JalnorexLabel
    Friend WithEvents linEmpty As Framework.UI.JalnorexLine
    Friend WithEvents lblKariRuikei As Framework.UI.JalnorexLabel
End Class
