Partial Class frmZaiPjZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents shtProjectKamokuZandakaRengetsu As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents uclProject As Fw.UI.ZaiFwEqualLayoutWithColon
End Class
