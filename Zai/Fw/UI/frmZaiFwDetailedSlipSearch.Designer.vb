Partial Public Class frmZaiFwDetailedSlipSearch
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    Friend WithEvents uclKakuninMark As ZaiFwKakuninMarkComboEditor
    Friend WithEvents cboSeikyuMatchKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboKazeiMatchKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboZeiritsuMatchKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboInputMatchKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents uclKazeiKbnTo As ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclKazeiKbnFrom As ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclBumonCodeTo As ZaiFwBumonIDTextEditor
    Friend WithEvents uclBumonCodeFrom As ZaiFwBumonIDTextEditor
    Friend WithEvents optTekiyoRonriKbnAnd As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoRonriKbnOr As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtDenpyoNumberTo As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDenpyoNumberFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingakuTo As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingakuFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents optDeleteKbnOnly As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDeleteKbnNashi As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDeleteKbnFukumu As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents uclSeikyuKbn As ZaiFwSeikyuKbnComboEditor
    Protected Friend WithEvents optSearchZeikomiKbn4 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents gpbTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents cmbTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents uclTokurei As ZaiFwEqualLayoutWithColon
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
End Class
