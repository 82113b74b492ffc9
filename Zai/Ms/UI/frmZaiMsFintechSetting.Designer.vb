Partial Public Class frmZaiMsFintechSetting
    Inherits Fw.UI.frmZaiFwFormBase

    Friend WithEvents optKomonsakiLocalFolder1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents grpSetting As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents gpbShogakuTokurei As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlShogakuTokurei As Framework.UI.JalnorexPanel
    Friend WithEvents lblShogakuTokurei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optShogakuTokurei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShogakuTokurei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKikanDefault As Framework.UI.JalnorexGroupBox
End Class
