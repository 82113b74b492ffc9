Partial Public Class frmZaiMsBasicShohizeiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    Friend WithEvents chkUseKeikasochiOutSide As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkUseKeikasochiKimatsu As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents epdShohizeiCalcMethodKbn As System.Windows.Forms.ErrorProvider
    Friend WithEvents JalnorexPanel1 As Framework.UI.JalnorexPanel
    Friend WithEvents chkShohizeigakuOutput As Framework.UI.JalnorexCheckEditor
    Friend WithEvents optShiwakeKazeiCheckLevelKbn0 As Framework.UI.JalnorexRadioButton
End Class
