Partial Class frmZaiMsZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents shtKamokuZandakaTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtKamokuZandakaRengetsu As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
End Class
