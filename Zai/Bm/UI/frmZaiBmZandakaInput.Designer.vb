Partial Class frmZaiBmZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents shtBumonKamokuZandakaRengetsu As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
End Class
