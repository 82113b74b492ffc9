Partial Class frmZaiSwSuitochoInputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents lblDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoDateDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoDateMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuchoTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblFusen As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMark As Framework.UI.JalnorexLabel
    Friend WithEvents lblDeleteKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiwakeDenpyoInputImage As Framework.UI.JalnorexLabel
    Friend WithEvents lblAite As Framework.UI.JalnorexLabel
    Friend WithEvents lblAiteInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblAiteBumon As Framework.UI.JalnorexLabel
    Friend WithEvents lblAiteSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblAiteKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblAiteZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblNyuKin As Framework.UI.JalnorexLabel
    Friend WithEvents lblShutsuKin As Framework.UI.JalnorexLabel
    Friend WithEvents lblZandaka As Framework.UI.JalnorexLabel
    Friend WithEvents pnlSuitochoKakuchoTekiyoInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclSuitochoKakuchoTekiyoInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optSuitochoKakuchoTekiyoInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSuitochoKakuchoTekiyoInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents linBox As Framework.UI.JalnorexLine
    Friend WithEvents lblInputKessanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDeleteKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputNaibuTorihikiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoDateDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoDateMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteHojoHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteKamokuHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteHojoCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteKamokuCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKakuninMark As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputFusen As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKakuchoTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputNyuKin As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputShutsuKin As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputZandaka As Framework.UI.JalnorexLabel
    Friend WithEvents lblInputAiteBumonCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblAdditionalInfoInput As Framework.UI.JalnorexLabel
    Friend WithEvents lblAdditionalInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShohizei As Framework.UI.JalnorexLabel
    Friend WithEvents lblShohizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents linAite As Framework.UI.JalnorexLine

End Class
