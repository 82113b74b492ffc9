Partial Class frmZaiSwTekiyoInput
    Inherits Framework.UI.FormBase

    Friend WithEvents gpbTekiyoRensoShohizeiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbTekiyoKeyShohizeiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlTekiyoEntrySaki As Framework.UI.JalnorexPanel
    Friend WithEvents lblCodeTokurei As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents cmbCodeTokurei As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cmbRensoTokurei As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblRensoTokurei As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents cmbKeyTokurei As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblKeyTokurei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents JalnorexFixGuide1 As Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbTekiyoCodeShohizeiKbn As Framework.UI.JalnorexGroupBox
End Class
