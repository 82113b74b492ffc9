Partial Class frmZaiSwZaimu2InputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents optTanitsuKakuchoTekiyoInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKakuchoTekiyoInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents linShohizeiKbn As Framework.UI.JalnorexLine
    Friend WithEvents linBox As Framework.UI.JalnorexLine
    Friend WithEvents lblInputKakuninMark As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputFusen As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKakuchoTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiHojoCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiKamokuCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKessanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDeleteKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiHojoHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiKamokuHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariHojoHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariKamokuHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariHojoCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariKamokuCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputNaibuTorihikiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoDateDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoDateMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputShohizeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputSyohizeiGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKashiBumonCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariBumonCode As Framework.UI.JalnorexLabel
    Friend WithEvents linKashi As Framework.UI.JalnorexLine
    Friend WithEvents lblAdditionalInfoInput As Framework.UI.JalnorexLabel
    Friend WithEvents lblAdditionalInfo As Framework.UI.JalnorexLabel
    Friend WithEvents linKari As Framework.UI.JalnorexLine
End Class
