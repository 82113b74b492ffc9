Partial Class frmZaiSpChohyobetsuGenponSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents shtChohyoInyoKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtChohyoInyoKamoku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtChohyoInyoKamoku3 As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtChohyoInyoKamoku4 As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents lblHeader As System.Windows.Forms.Label
End Class
