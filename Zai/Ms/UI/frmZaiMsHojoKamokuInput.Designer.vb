Partial Class frmZaiMsHojoKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclCursorIdoSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKamokuName As Framework.UI.JalnorexLabel
    Friend WithEvents uclKanjoKamokuCode As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuCode As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents guiKazeiKbnGuide As Fw.UI.frmZaiFwKazeiKbnGuide
    Friend WithEvents optGokeiTenkiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokeiTenkiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclGokeiTenkiKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlGokeiTenkiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclKazeiKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsu As Framework.UI.JalnorexLabel
    Friend WithEvents uclZeiritsu As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents uclInputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents uclSeikyuKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSpaceHojoShiyoKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optSpaceHojoShiyoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSpaceHojoShiyoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSpaceHojoShiyoKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbKakuchoHojo As Framework.UI.JalnorexGroupBox
    Friend WithEvents cboKakuchoHojo As Framework.UI.JalnorexComboEditor
    Friend WithEvents btnKakuchoHojo As Framework.UI.JalnorexButton
    Friend WithEvents pnlHojoMeisai As Framework.UI.JalnorexPanel
    Friend WithEvents optHojoMeisaiOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojoMeisaiOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHojoMeisai As Fw.UI.ZaiFwEqualLayoutWithColon
End Class
