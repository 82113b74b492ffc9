Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei

    Inherits frmZaiFwFormBase

    '************************************************************************************************
    '* プロパティ
    '************************************************************************************************
#Region "プロパティ"

    Protected Friend WithEvents txtTekiyo1 As JalnorexTextEditor
    Protected Friend WithEvents uclZeikomiSanmanKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclSeikyuKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKazeiKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclZeiritsu As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclInputKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclBumonCode As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclTekiyo As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKingaku As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclDenpyoNumber As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents cboZeiritsuMatchKbn As JalnorexComboEditor
    Protected Friend WithEvents cboKazeiMatchKbn As JalnorexComboEditor
    Protected Friend WithEvents cboSeikyuMatchKbn As JalnorexComboEditor
    Protected Friend WithEvents lblKazeiKbnFromTo As JalnorexLabel
    Protected Friend WithEvents lblDenpyoNumberFromTo As JalnorexLabel
    Protected Friend WithEvents lblKingakuFromTo As JalnorexLabel
    Protected Friend WithEvents pnlInputKbn As JalnorexPanel
    Friend WithEvents optInputKbnNull As JalnorexRadioButton
    Friend WithEvents optInputKbn0 As JalnorexRadioButton
    Friend WithEvents optInputKbn1 As JalnorexRadioButton
    Friend WithEvents optInputKbn2 As JalnorexRadioButton
    Protected Friend WithEvents pnlZeikomiSanmanKbn As JalnorexPanel
    Friend WithEvents optSearchZeikomiKbn0 As JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn1 As JalnorexRadioButton
    Protected Friend WithEvents pnlTekiyoRonriKbn As JalnorexPanel
    Friend WithEvents optTekiyoRonriKbn0 As JalnorexRadioButton
    Friend WithEvents optTekiyoRonriKbn1 As JalnorexRadioButton
    Protected Friend WithEvents picTekiyo As JalnorexPictureBox
    Protected Friend WithEvents pnlKessanShiwakeKbn As JalnorexPanel
    Friend WithEvents optKessanShiwakeKbn0 As JalnorexRadioButton
    Friend WithEvents optKessanShiwakeKbn1 As JalnorexRadioButton
    Friend WithEvents optKessanShiwakeKbn2 As JalnorexRadioButton
    Protected Friend WithEvents uclKessanShiwakeKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKashiKamokuHojo As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKariKamokuHojo As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents lblKariKamokuHojoFromTo As JalnorexLabel
    Protected Friend WithEvents lblKashiKamokuHojoFromTo As JalnorexLabel
    Protected Friend WithEvents pnlKariRonriKbn As JalnorexPanel
    Friend WithEvents optKariRonriKbn0 As JalnorexRadioButton
    Friend WithEvents optKariRonriKbn1 As JalnorexRadioButton
    Protected Friend WithEvents uclKakuninMark As ZaiFwKakuninMarkComboEditor
    Protected Friend WithEvents pnlNaibuTorihikiKbn As JalnorexPanel
    Friend WithEvents optNaibuTorihikiKbn0 As JalnorexRadioButton
    Friend WithEvents optNaibuTorihikiKbn1 As JalnorexRadioButton
    Friend WithEvents optNaibuTorihikiKbn2 As JalnorexRadioButton
    Protected Friend WithEvents uclNaibuTorihikiKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclFusen As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKakunin As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclNarrowFusen As ZaiFwNarrowClipNote
    Protected Friend WithEvents pnlDeleteKbn As JalnorexPanel
    Friend WithEvents optDeleteKbn1 As JalnorexRadioButton
    Friend WithEvents optDeleteKbn0 As JalnorexRadioButton
    Friend WithEvents optDeleteKbn2 As JalnorexRadioButton
    Protected Friend WithEvents uclDeleteKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents pnlBaseUserArea As JalnorexPanel
    Protected Friend WithEvents gpbSort As JalnorexGroupBox
    Protected Friend WithEvents uclSortNumberKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents pnlSortNumberKbn As JalnorexPanel
    Friend WithEvents optSortNumberKbn0 As JalnorexRadioButton
    Friend WithEvents optSortNumberKbn1 As JalnorexRadioButton
    Friend WithEvents cboSearchPatternName As JalnorexComboEditor
    Friend WithEvents uclSearchPattern As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclSearchPatternName As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents txtSearchPatternName As JalnorexTextEditor
    Protected Friend WithEvents gpbSearchPattern2 As JalnorexGroupBox
    Protected Friend WithEvents gpbSearchPattern1 As JalnorexGroupBox
    Protected Friend WithEvents gpbSearchPattern3 As JalnorexGroupBox
    Friend WithEvents uclShoriSettei As ZaiFw2ShoriSettei
    Protected Friend WithEvents uclFromKariKamokuHojo As ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents uclToKariKamokuHojo As ZaiFwKamokuHojoIDTextEditor

#End Region

End Class
