Partial Class frmZaiSwFurikaeDenpyoInputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents lblInputKashiKamokuHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariHojoHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariKamokuHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariBumonCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKariKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputNaibuTorihikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoDateDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoDateMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linShohizeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblNaibuTorihikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linBox As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKari As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoDateDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariBumon As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoDateMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiZeiritsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariSeikyuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiBumon As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiSeikyuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariZeiritsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSyohizeiGaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuchoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMark As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDeleteKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputShohizeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblAdditionalInfoInput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblAdditionalInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputSyohizeiGaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
