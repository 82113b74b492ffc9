Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiFw2HyojiShijiBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " Windows フォーム デザイナで必要です。 "

    Protected Friend WithEvents cboInputMatchKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboSeikyuKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboKazeiKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboZeiritsuKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboInputKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboBumonKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents txtTekiyo3 As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents txtTekiyo2 As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents txtTekiyo1 As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents uclZeikomiSanmanKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclSeikyuKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKazeiKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclZeiritsu As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclInputKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclBumonCode As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclTekiyo As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKingaku As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclDenpyoNumber As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents cboZeiritsuMatchKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboKazeiMatchKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboSeikyuMatchKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents uclBumonCodeTo As ZaiFwBumonIDTextEditor
    Protected Friend WithEvents lblKazeiKbnFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclKazeiKbnTo As ZaiFwKazeiKbnTextEditor
    Protected Friend WithEvents lblDenpyoNumberFrom As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblDenpyoNumberFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtDenpyoNumberTo As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblDenpyoNumberTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtKingakuFrom As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblKingakuFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtKingakuTo As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblKingakuFrom As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblKingakuTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents pnlInputKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlZeikomiSanmanKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlTekiyoRonriKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents picTekiyo As Framework.UI.JalnorexPictureBox
    Protected Friend WithEvents pnlKessanShiwakeKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents uclKariKamokuHojoFrom As ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents uclKessanShiwakeKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKashiKamokuHojo As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKariKamokuHojo As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclDenpyoDate As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKiKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents lblKariKamokuHojoFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclKariKamokuHojoTo As ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents uclKashiKamokuHojoFrom As ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents lblKashiKamokuHojoFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclKashiKamokuHojoTo As ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents pnlKariRonriKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents uclKakuninMark As ZaiFwKakuninMarkComboEditor
    Protected Friend WithEvents pnlNaibuTorihikiKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents uclNaibuTorihikiKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclFusen As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKakunin As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclNarrowFusen As ZaiFwNarrowClipNote
    Protected Friend WithEvents pnlDeleteKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents uclDeleteKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents gpbShiborikomi2 As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents gpbShiborikomi1 As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents gpbShiborikomi3 As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents optKessanShiwakeKbn2 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents txtFromDenpyoMonth As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblFromDenpyoMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtFromDenpyoDay As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblFromDenpyoDay As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblFromToDenpyoDate As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtToDenpyoMonth As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblToDenpyoMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtToDenpyoDay As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblToDenpyoDay As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblKiKbn As Framework.UI.JalnorexLabel
    Protected Friend WithEvents optInputKbn0 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optInputKbn1 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optInputKbn2 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn4 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn3 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents cmbSeikyuKbn As ZaiFwSeikyuKbnComboEditor
    Protected Friend WithEvents gpbTokurei As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents cmbTokurei As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents uclTokurei As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents optSearchZeikomiKbn2 As Framework.UI.JalnorexRadioButton
#End Region

End Class
